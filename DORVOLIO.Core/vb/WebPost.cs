using System;
using System.Globalization;
using System.IO;
using System.Net;
using System.Text;

namespace DORVOLIO.vb
{
    /// <summary>
    /// HTTP helpers of the program: POST and POSTjson come from 027's WebRequestPost; the form
    /// post, the file upload, the plain GET and the exchange rate are here.
    /// </summary>
    public class WebPost : tienda_Sql.WebRequestPost
    {
        /// <summary>Where GetCurrency asks for a rate; {0} is the currency code. A setting of the program may point it elsewhere.</summary>
        public static string CurrencyUrl = "http://127.0.0.1/currency/?from=EUR&to={0}";

        private static string Read(WebRequest request)
        {
            using (var response = request.GetResponse())
            using (var reader = new StreamReader(response.GetResponseStream(), Encoding.UTF8))
                return reader.ReadToEnd();
        }

        /// <summary>Posts postData to url with one extra header ("Name:value"); returns the reply, or "" when the request fails.</summary>
        public static string postRequest(string url, string postData, string header = "", string contentType = "application/x-www-form-urlencoded", string referer = "")
        {
            try
            {
                var request = (HttpWebRequest)WebRequest.Create(url);
                request.Method = "POST";
                request.ContentType = contentType;
                if (!string.IsNullOrEmpty(header) && header.Contains(":")) request.Headers.Add(header);
                if (!string.IsNullOrEmpty(referer)) request.Referer = referer;
                var bytes = Encoding.UTF8.GetBytes(postData ?? "");
                request.ContentLength = bytes.Length;
                using (var s = request.GetRequestStream()) s.Write(bytes, 0, bytes.Length);
                return Read(request);
            }
            catch (Exception ex)
            {
                Console.WriteLine("postRequest " + url + " " + ex.Message);
                return "";
            }
        }

        /// <summary>Uploads one file as multipart/form-data field "file"; returns the reply, or "" when the upload fails.</summary>
        public static string PostFile(string url, string fileName, string header = "")
        {
            try
            {
                var boundary = "----" + DateTime.Now.Ticks.ToString("x");
                var request = (HttpWebRequest)WebRequest.Create(url);
                request.Method = "POST";
                request.ContentType = "multipart/form-data; boundary=" + boundary;
                if (!string.IsNullOrEmpty(header) && header.Contains(":")) request.Headers.Add(header);
                var head = Encoding.UTF8.GetBytes($"--{boundary}\r\nContent-Disposition: form-data; name=\"file\"; filename=\"{Path.GetFileName(fileName)}\"\r\nContent-Type: application/octet-stream\r\n\r\n");
                var tail = Encoding.UTF8.GetBytes($"\r\n--{boundary}--\r\n");
                var body = File.ReadAllBytes(fileName);
                request.ContentLength = head.Length + body.Length + tail.Length;
                using (var s = request.GetRequestStream())
                {
                    s.Write(head, 0, head.Length);
                    s.Write(body, 0, body.Length);
                    s.Write(tail, 0, tail.Length);
                }
                return Read(request);
            }
            catch (Exception ex)
            {
                Console.WriteLine("PostFile " + url + " " + ex.Message);
                return "";
            }
        }

        /// <summary>GETs url and returns the reply text, or "" when the request fails.</summary>
        public static string getRegDDNS(string url)
        {
            try
            {
                return Read(WebRequest.Create(url));
            }
            catch (Exception ex)
            {
                Console.WriteLine("getRegDDNS " + ex.Message);
                return "";
            }
        }

        /// <summary>How much of the currency one euro buys (prices in it are divided by this), read from CurrencyUrl; 0 when it can't be had.</summary>
        public static double GetCurrency(string currency)
        {
            double rate;
            return double.TryParse(getRegDDNS(string.Format(CurrencyUrl, currency)).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, out rate) ? rate : 0;
        }
    }
}
