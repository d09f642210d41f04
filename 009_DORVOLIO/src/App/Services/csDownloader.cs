/*
 * Downloads a URL over HTTP into a folder, names the file after the last segment of the URL, and
 * reports the outcome as a bool instead of throwing.
 */
using System;
using System.Net.Http;
using System.IO;
using System.Threading.Tasks;

namespace App.Services
{
    class csDownloader
    {
        public static async Task<bool> GetFileFromUrl(string url, string folder)
        {
            try
            {
                using (HttpClient _http = new HttpClient())
                using (var response = await _http.GetAsync(url))
                {
                    if (!response.IsSuccessStatusCode)
                        return false;

                    // CreateNew throws if the file already exists, and the catch turns that into
                    // false, so an existing file is left untouched.
                    using (var fs = new FileStream(Path.Combine(folder, Path.GetFileName(url)), FileMode.CreateNew))
                    {
                        await response.Content.CopyToAsync(fs);
                    }
                }

                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

    }
}
