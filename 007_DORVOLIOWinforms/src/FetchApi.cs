using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Net.Http;
using System.Windows.Forms;

namespace DORVOLIO.Winforms;

public class FetchApi
{
    /// <summary>
    /// 访问 API 返回对象
    /// </summary>
    public static List<T> Jsonobject<T>(Uri url)
    {
        using var httpclient = new HttpClient();
        // .Result blocks the calling thread until the response arrives.
        var responseresult = httpclient.GetStringAsync(url).Result;
        // The body must be a JSON array; a single object throws.
        var jsonobject = JsonConvert.DeserializeObject<List<T>>(responseresult);
        return jsonobject;
    }

    /// <summary>
    /// Callers cannot await this method. The outcome appears only as a message box.
    /// </summary>
    public async void Delete(Uri url)
    {
        using var client = new HttpClient();
        try
        {
            using var response = await client.DeleteAsync(url);
            if (response.IsSuccessStatusCode)
                MessageBox.Show("删除成功");
            else
                MessageBox.Show("删除失败");
        }
        catch (HttpRequestException)
        {
            MessageBox.Show("删除失败");
        }
        catch (System.Threading.Tasks.TaskCanceledException)
        {
            MessageBox.Show("删除失败");
        }
    }
}
