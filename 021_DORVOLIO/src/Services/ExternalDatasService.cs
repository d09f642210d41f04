using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The store's data for other companies' systems: the files FormRalletro writes to ExternalDataTemp and sends by
    /// SFTP (items, the last goods receipt, the last order), and the Saveb2b web shop (FormSaveB2B: log in, send
    /// the products in batches) at the address of the second FTP setting.
    /// </summary>
    public partial class ExternalDatasService
    {
        public const string 文件夹 = "ExternalDataTemp";

        private readonly SessionState state;
        private readonly GlobalValue 公共;

        public ExternalDatasService(SessionState state, GlobalValue 公共)
        {
            this.state = state;
            this.公共 = 公共;
        }

        /// <summary>A file of the folder named after its kind and the time, one line a row, fields split by ';'.</summary>
        private static string 写文件(string kind, IEnumerable<IEnumerable<object>> rows)
        {
            Directory.CreateDirectory(文件夹);
            var path = Path.GetFullPath(Path.Combine(文件夹, $"{kind}_{DateTime.Now:yyyyMMddHHmmss}.csv"));
            File.WriteAllLines(path, rows.Select(r => string.Join(";", r.Select(v => Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture)?.Replace(";", ",")))), Encoding.UTF8);
            return path;
        }

        /// <summary>The products (ITEMO file); its path.</summary>
        public string Ralletro_ITEMO产品(IFreeSql fsql)
        {
            var products = (fsql ?? state.fsql).Select<ProductsLite>().ToList();
            return 写文件("ITEMO", new[] { new object[] { "UserCode", "BarCode", "ProductName", "UnitPrice" } }
                .Concat(products.Select(p => new object[] { p.UserCode, p.BarCode, p.ProductName, p.UnitPrice })));
        }

        /// <summary>The lines of the goods receipt (the last one when none is given) (POEXO file); its path.</summary>
        public string Ralletro_POEXO收货清单(IFreeSql fsql, int? orderId)
        {
            fsql = fsql ?? state.fsql;
            var id = orderId ?? fsql.Select<Purchase>().Max(a => a.OrderID);
            var lines = fsql.Select<PurchaseDetails>().Where(a => a.OrderID == id).ToList();
            return 写文件("POEXO", new[] { new object[] { "OrderID", "UserCode", "ProductName", "Quantity", "UnitPrice" } }
                .Concat(lines.Select(l => new object[] { l.OrderID, l.UserCode, l.ProductName, l.Quantity, l.UnitPrice })));
        }

        /// <summary>The lines of the order (the last one when none is given) to be picked (SORDO file); its path.</summary>
        public string Ralletro_SORDO配货单(IFreeSql fsql, int? orderId)
        {
            fsql = fsql ?? state.fsql;
            var id = orderId ?? fsql.Select<OrdersLite>().Max(a => a.OrderID);
            var lines = fsql.Select<OrderDetails>().Where(a => a.OrderID == id).ToList();
            return 写文件("SORDO", new[] { new object[] { "OrderID", "UserCode", "ProductName", "Quantity", "UnitPrice" } }
                .Concat(lines.Select(l => new object[] { l.OrderID, l.UserCode, l.ProductName, l.Quantity, l.UnitPrice })));
        }

        /// <summary>A file that only tells the shop and the time, to try the sending.</summary>
        public string Ralletro_test(IFreeSql fsql) =>
            写文件("TEST", new[] { new object[] { 公共.appSetting.DSID, DateTime.Now.ToString("s") } });

        private FtpSetting Saveb2b设置 => 公共.appSetting.FTPs.ElementAtOrDefault(1) ?? new FtpSetting();

        private Uri Saveb2b地址(string path) => new Uri(new Uri(Saveb2b设置.HostName.Contains("://") ? Saveb2b设置.HostName : "http://" + Saveb2b设置.HostName), path);

        /// <summary>Logs in with the setting's user and password; the token the shop gives.</summary>
        public async Task<string> Saveb2b_getToken()
        {
            using (var http = new HttpClient())
            {
                var body = new StringContent(JsonConvert.SerializeObject(new { username = Saveb2b设置.Username, password = Saveb2b设置.Password }), Encoding.UTF8, "application/json");
                var reply = await http.PostAsync(Saveb2b地址("api/login"), body);
                reply.EnsureSuccessStatusCode();
                var text = await reply.Content.ReadAsStringAsync();
                return text.TrimStart().StartsWith("{") ? (string)JObject.Parse(text)["token"] : text.Trim();
            }
        }

        /// <summary>Sends the products, 每批数量 a request, with the token; how many went of how many.</summary>
        public async Task<string> Saveb2b_产品(int 每批数量, IFreeSql fsql)
        {
            var products = (fsql ?? state.fsql).Select<ProductsLite>().ToList();
            var sent = 0;
            using (var http = new HttpClient())
            {
                http.DefaultRequestHeaders.Authorization = new System.Net.Http.Headers.AuthenticationHeaderValue("Bearer", Saveb2b设置.Token);
                for (var i = 0; i < products.Count; i += 每批数量)
                {
                    var batch = products.Skip(i).Take(每批数量).Select(p => new { p.UserCode, p.BarCode, p.ProductName, p.UnitPrice }).ToList();
                    var reply = await http.PostAsync(Saveb2b地址("api/products"), new StringContent(JsonConvert.SerializeObject(batch), Encoding.UTF8, "application/json"));
                    if (!reply.IsSuccessStatusCode) return $"{sent}/{products.Count} {(int)reply.StatusCode} {reply.ReasonPhrase}";
                    sent += batch.Count;
                }
            }
            return $"{sent}/{products.Count}";
        }
    }
}
