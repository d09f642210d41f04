using Newtonsoft.Json;

using System;
using System.Collections.Generic;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Ultis
{
    /// <summary>
    /// A new HttpClient is created for every call.
    /// </summary>
    public class FetchApi
    {
        /// <summary>
        /// 获取
        /// </summary>
        /// <param name="url"></param>
        /// <returns></returns>
        public static List<T> Jsonobject<T>(Uri url)
        {
            using (HttpClient client = new HttpClient())
            {
                // .Result blocks the caller until the body arrives. A non-success status surfaces
                // as an AggregateException.
                var json = client.GetStringAsync(url).Result;
                // The body must be a JSON array; a JSON null gives back null.
                var obj = JsonConvert.DeserializeObject<List<T>>(json);
                return obj;
            }
        }

        /// <summary>
        /// 移除
        /// </summary>
        /// <param name="url"></param>
        public async void Delete(Uri url)
        {
            using (HttpClient client = new HttpClient())
            {
                // Because this is async void, callers cannot await it and do not receive its
                // exceptions. The outcome is shown only in a message box.
                try
                {
                    using (HttpResponseMessage response = await client.DeleteAsync(url))
                    {
                        if (response.IsSuccessStatusCode)
                        {
                            MessageBox.Show("删除成功");
                        }
                        else
                        {
                            MessageBox.Show("删除失败");
                        }
                    }
                }
                catch (HttpRequestException)
                {
                    MessageBox.Show("删除失败");
                }
                catch (TaskCanceledException)
                {
                    MessageBox.Show("删除失败");
                }
            }
        }
    }
}
