using System;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;
using System.Threading.Tasks;

namespace DORVOLIO.API
{
    /// <summary>
    /// Calls a web API for the program (postal codes, the mini-app's orders) and gives back the body as text.
    /// </summary>
    public class AppResService
    {
        private static readonly HttpClient client = new HttpClient();

        /// <summary>
        /// method GET sends parameters as the query, any other sends body (or parameters) as contentType. A token goes
        /// as the header tokenName and, with scheme, as Authorization. With throwOnError false a failed call gives
        /// its body; with true it throws.
        /// </summary>
        public async Task<string> fetch(string uri, string parameters, string method, string tokenName, string token,
            string scheme, string body, string contentType, bool throwOnError)
        {
            var url = string.IsNullOrEmpty(parameters) || method != "GET" ? uri : uri + (uri.Contains("?") ? "&" : "?") + parameters;
            using (var request = new HttpRequestMessage(new HttpMethod(method), url))
            {
                if (!string.IsNullOrEmpty(token))
                {
                    if (!string.IsNullOrEmpty(tokenName)) request.Headers.TryAddWithoutValidation(tokenName, token);
                    if (!string.IsNullOrEmpty(scheme)) request.Headers.Authorization = new AuthenticationHeaderValue(scheme, token);
                }
                if (method != "GET")
                    request.Content = new StringContent(string.IsNullOrEmpty(body) ? parameters ?? "" : body, Encoding.UTF8, contentType ?? "application/json");
                request.Headers.Accept.ParseAdd(contentType ?? "application/json");
                using (var response = await client.SendAsync(request))
                {
                    if (throwOnError) response.EnsureSuccessStatusCode();
                    return await response.Content.ReadAsStringAsync();
                }
            }
        }
    }
}
