/*
 * Drives a networked cash machine through HTTPS GET requests to its web service and exposes
 * observable properties for a UI. The query strings carry the account name and password. The main
 * sale flow starts an operation, retrying while the machine reports busy, then acknowledges the
 * returned operation id. It then polls the operation's state once a second until it reaches F,
 * marks it imported and raises the payment event. The shared OperationId, IsPaying, Code and
 * message properties link these steps, and another caller can stop a running flow by calling the
 * public finish or abandon methods, which clear IsPaying. The query methods repeat their request
 * while the reply code is -2, and every request goes through one static HttpClient.
 */
using DORVOLIO;
using DORVOLIO.Extensions;
using Newtonsoft.Json;
using PropertyChanged;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Linq;
using System.Net.Http;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security.Cryptography.X509Certificates;
using System.Text.RegularExpressions;
using System.Threading.Tasks;
using static DORVOLIO.EnumExtensions;
using static BriraRix.BriraRixServices;

namespace BriraRix
{
    /// <summary>
    /// BriraRix服务
    /// </summary>
    public class BriraRixServices : INotifyPropertyChanged
    {
        /// <summary>
        /// Callback type for OnPaySuccessfulEvent. The flag is true only after a sale flow reaches
        /// state F and sends its import request. It is false when the flow is abandoned, times out
        /// or cannot be acknowledged.
        /// </summary>
        public delegate void PaySuccessfulHandler(bool status);

        /// <summary>
        /// Raised by setters that the PropertyChanged library weaves into this class. The
        /// AlsoNotifyFor and DependsOn attributes add extra notifications for computed members such
        /// as Keys, KeysWeb and the Inv negations.
        /// </summary>
        public event PropertyChangedEventHandler PropertyChanged;

        #region BriraRix连接信息

        /// <summary>
        /// Changing Name also notifies Keys and KeysWeb, because both credential fragments embed
        /// it.
        /// </summary>
        [AlsoNotifyFor(nameof(Keys), nameof(KeysWeb), nameof(Name))]
        public string Name { get; set; }

        [AlsoNotifyFor(nameof(Keys), nameof(KeysWeb), nameof(Key))]
        public string Key { get; set; }

        /// <summary>
        /// Host that every service and web URL is built from; Init replaces it.
        /// </summary>
        public string IP { get; set; } = "192.168.1.39";

        [AlsoNotifyFor(nameof(Posid))]
        public string Posid { get; set; } = "Caja";

        [AlsoNotifyFor(nameof(Posuser))]
        public string Posuser { get; set; } = "anonymous";
        #endregion

        #region BriraRix状态信息

        /// <summary>
        /// 收银机初始化状态
        /// </summary>
        [AlsoNotifyFor(nameof(InitializedInv))]
        public bool Initialized { get; set; } = false;

        /// <summary>
        /// Negated flag for bindings, refreshed whenever Initialized changes.
        /// </summary>
        [DependsOn(nameof(Initialized))]
        public bool InitializedInv => !Initialized;

        /// <summary>
        /// Id returned by the last successful startOperation. The acknowledge, poll, import and
        /// finish requests of the sale flow all reuse it, and the parameterless finish and abandon
        /// methods act on it.
        /// </summary>
        public int? OperationId { get; set; }
        /// <summary>
        /// Set by the running-operation query, so it can differ from OperationId when the machine
        /// is busy with another operation.
        /// </summary>
        public int? RunningOperationId { get; set; }
        
        /// <summary>
        /// 收银机消息
        /// </summary>
        public string FootInfo { get; set; }

        /// <summary>
        /// 实付金额
        /// </summary>
        public decimal OrderPaid { get; set; }

        /// <summary>
        /// 执行结果：0收退款失败 1成功 2退款 3超时退款 4未完成退款
        /// </summary>
        [AlsoNotifyFor(nameof(Code))]
        public int Code { get; set; } = 1;
        /// <summary>
        /// Status line for the user. The flows overwrite it at each step with Spanish or Chinese
        /// text, depending on the UI culture.
        /// </summary>
        [AlsoNotifyFor(nameof(MoneypayIILastinfo))]
        public string MoneypayIILastinfo { get; set; } = "Listo!";

        /// <summary>
        /// 是否自动退款
        /// </summary>
        public bool IsAutoPay { get; set; }
        public event PaySuccessfulHandler OnPaySuccessfulEvent;
        /// <summary>
        /// Raises the payment event only when a handler is attached, so the flows can call it
        /// without checking.
        /// </summary>
        protected void OnPayEvent(bool message)
        {
            if (OnPaySuccessfulEvent != null)
            {
                this.OnPaySuccessfulEvent(message);
            }
        }

        /// <summary>
        /// 付款中
        /// </summary>
        [AlsoNotifyFor(nameof(IsPayingInv))]
        public bool IsPaying { get; set; }

        /// <summary>
        /// Inverse of IsPaying for bindings. IsPaying itself is the cancellation signal that the
        /// sale flow checks while starting and polling.
        /// </summary>
        [DependsOn(nameof(IsPaying))]
        public bool IsPayingInv => !IsPaying;
        #endregion

        /// <summary>
        /// Spanish text is chosen only for the exact culture name es-ES, compared
        /// case-insensitively. Any other culture, including other Spanish regions, gets the Chinese
        /// text.
        /// </summary>
        private bool isES() => System.Threading.Thread.CurrentThread.CurrentUICulture.Name.Equals("es-ES", StringComparison.OrdinalIgnoreCase);
        private string isES(string es, string cn) => isES() ? es : cn;

        /// <summary>
        /// 账号密码
        /// </summary>
        [DependsOn(nameof(Name), nameof(Key))]
        public string Keys => "name=" + Name + "&password=" + Key;

        /// <summary>
        /// Same credentials as Keys, but with the username parameter used by the web pages. For
        /// Name "u" and Key "k" it yields "username=u&amp;password=k", where Keys yields
        /// "name=u&amp;password=k".
        /// </summary>
        [DependsOn(nameof(Name), nameof(Key))]
        public string KeysWeb => "username=" + Name + "&password=" + Key;

        #region Init
        /// <summary>
        /// 初始化参数
        /// </summary>
        /// <param name="ip">机器IP</param>
        /// <param name="name">账号</param>
        /// <param name="key">密码</param>
        /// <param name="posid">收银机标识</param>
        /// <param name="posuser">收银员标识</param>
        public void Init(string ip, string name, string key, string posid, string posuser)
        {
            // Each argument is assigned unchanged. Setting Name and Key here also raises
            // notifications for Keys and KeysWeb.
            var resIP = ip;
            var resName = name;
            var resKey = key;
            var resPosid = posid;
            var resPosuser = posuser;

            IP = resIP;
            Name = resName;
            Key = resKey;
            Posid = resPosid;
            Posuser = resPosuser;
        }
        #endregion

        #region 收银机工作流

        /// <summary>
        /// 收银机工作流
        /// </summary>
        /// <param name="amount">金额</param>
        /// <param name="aliasid">aliasid</param>
        /// <returns>操作状态</returns>
        public async Task<decimal?> BriraRix收银机工作流(decimal amount, string aliasid = null, OperationType type = OperationType.venta, bool display = false, bool log = false)
        {
            //res
            var res = await BriraRix收银机工作流(amount, IP, Keys, Posid, Posuser, aliasid, type, display, log);
            //返回付款状态
            return res;
        }
        /// <summary>
        /// Like the decimal-returning overload, but keeps the whole result, so callers can read
        /// Code and the message as well as the paid amount.
        /// </summary>
        public async Task<BriraRixResult> BriraRix收银机工作流Async(decimal amount, string aliasid = null, OperationType type = OperationType.venta, bool display = false, bool log = false)
        {
            return await BriraRix收银机工作流Async(amount, IP, Keys, Posid, Posuser, aliasid, type, display, log);
        }
        #endregion

        #region 收银机操作工作流

        /// <summary>
        /// 完成交易
        /// </summary>
        /// <returns>交易结果回应</returns>
        public async Task<TransactionStatus> 完成交易()
        {
            // Uses the OperationId left by the last sale flow; a null or non-positive id sends
            // nothing and returns null. It also clears IsPaying, so a running flow stops at its
            // next check.
            return await 完成交易(Keys, OperationId, IP);
        }

        /// <summary>
        /// 放弃交易
        /// </summary>
        /// <returns>交易结果回应</returns>
        public async Task<TransactionStatus> 放弃交易()
        {
            // Sets Code to 5 and clears IsPaying before sending the abandon request, so a flow
            // that is still polling sees IsPaying false and returns.
            return await 放弃交易(Keys, OperationId, IP);
        }

        /// <summary>
        /// 完成交易
        /// </summary>
        /// <param name="operationId">获取到请求操作的编号</param>
        /// <returns>交易结果回应</returns>
        public async Task<TransactionStatus> 完成交易(int? operationId)
        {
            return await 完成交易(Keys, operationId, IP);
        }
        /// <summary>
        /// 放弃交易
        /// </summary>
        /// <param name="operationId">获取到请求操作的编号</param>
        /// <returns>交易结果回应</returns>
        public async Task<TransactionStatus> 放弃交易(int? operationId)
        {
            return await 放弃交易(Keys, operationId, IP);
        }
        #endregion

        #region 查询执行的任务
        /// <summary>
        /// 查询执行任务
        /// </summary>
        /// <returns>状态</returns>
        public async Task<正在执行的任务> BriraRix查询正在执行的任务()
        {
            return await BriraRix查询正在执行的任务(IP, Keys);
        }
        #endregion
        
        #region BriraRix存钱
        /// <summary>
        /// BriraRix存钱
        /// </summary>
        /// <returns>状态</returns>
        public async Task<decimal?> BriraRix存钱(OperationType type = OperationType.carga, bool display = false)
        {
            //res
            var res = await BriraRix收银机工作流(0, IP, Keys, Posid, Posuser,type: type, display: display);
            //返回付款状态
            return res;
        }
        #endregion

        #region 查询纸币数量
        /// <summary>
        /// 查询纸币数量
        /// </summary>
        /// <returns>状态</returns>
        public async Task<纸币数量> BriraRix查询纸币数量()
        {
            return await BriraRix查询纸币数量(IP, Keys);
        }
        #endregion

        #region 查询零件警报
        /// <summary>
        /// 查询零件警报
        /// </summary>
        /// <returns>状态</returns>
        public async Task<零件警报> BriraRix查询零件警报()
        {
            return await BriraRix查询零件警报(IP);
        }

        #endregion

        public async Task<Diagnosis> BriraRix查询状态() => await BriraRix查询状态(IP);

        #region 访问BriraRix菜单()
        public string 访问BriraRix菜单() => "https://" + IP + "/Brirarix3Web/index.html#/menu?" + KeysWeb;
        public string 访问BriraRixMovimiento菜单() => "https://" + IP + "/Brirarix3Web/#/askmovements/false?" + KeysWeb;
        /// <summary>
        /// Opens the given URL, or the menu URL for the current IP and credentials when url is
        /// null.
        /// </summary>
        public void 打开BriraRix菜单(string url = null) => OpenBrowser(url ?? 访问BriraRix菜单());
        public void 打开BriraRixnMovimiento菜单(string url = null) => OpenBrowser(url ?? 访问BriraRixMovimiento菜单());

        /// <summary>
        /// Static variant that appends the credential fragment as given, so passing Keys instead of
        /// KeysWeb produces a name= parameter.
        /// </summary>
        public static string 访问BriraRix菜单(string ip,string keys) => "https://" + ip + "/Brirarix3Web/index.html#/menu?" + keys;
        #endregion

        #region OpenBrowser
        public static void OpenBrowser(string url)
        {
            // First tries starting the URL directly, which works where the runtime hands it to the
            // shell. If that throws, it falls back to the platform's own opener.
            try
            {
                Process.Start(url);
            }
            catch
            {
                if (RuntimeInformation.IsOSPlatform(OSPlatform.Windows))
                {
                    // hack because of this: https://github.com/dotnet/corefx/issues/10361  
                    Process.Start(new ProcessStartInfo("cmd", $"/c start {url.Replace("&", "^&")}") { CreateNoWindow = true });
                }

                else if (RuntimeInformation.IsOSPlatform(OSPlatform.Linux))
                {
                    Process.Start("xdg-open", url);
                }

                else if (RuntimeInformation.IsOSPlatform(OSPlatform.OSX))
                {
                    Process.Start("open", url);
                }

                else
                {
                    // On any other platform the first exception is rethrown to the caller.
                    throw;
                }
            }
        }
        #endregion


        /// <summary> 单例模式创建 <see cref="BriraRixServices"/> 类的新实例。</summary>
        public static BriraRixServices Create()
        {
            // Creates the shared instance on first use; later calls return the same object. The
            // class keeps its implicit public constructor, so separate instances can still be
            // created beside it.
            if (instance == null)
            {
                instance = new BriraRixServices();
            }
            return instance;
        }
        

        private static BriraRixServices instance;

        /// <summary>
        /// Sends one GET and parses the reply as TransactionStatus, logging the URL with the
        /// password masked. Any exception, including a non-success HTTP status, is caught and
        /// turned into a fresh TransactionStatus, so the callers' retry loops get an object back
        /// rather than an exception.
        /// </summary>
        public static async Task<TransactionStatus> BriraRixTransaction(string url)
        {
            TransactionStatus res;
            string text;
            try
            {
                string text2 = await BriraRixHttpGet(url);
                text = text2;
                res = JsonConvert.DeserializeObject<TransactionStatus>(text);
                Console.WriteLine();
                Console.WriteLine(HidePassword(url));
                // Only code 1 is logged as success, with the operation id and state description.
                // Every other code, including -2, is logged with the server's error message.
                if (res?.code == 1)
                {
                    Console.WriteLine(res?.response?.operation?.operationId);
                    Console.WriteLine("操作状态: " + res?.response?.operation?.operation?.state.GetDescription());
                }
                else
                {
                    Console.WriteLine($"Code({res?.code}): {res?.response?.errorMessage}");
                }
                text = null;
            }
            catch (Exception ex)
            {
                Console.WriteLine($"Url: {HidePassword(url)},Error: {ex}");
                res = new TransactionStatus();
            }
            return res;
        }

        /// <summary>
        /// Masks the password value up to the next &amp;. For example,
        /// "name=a&amp;password=xyz&amp;posid=p" becomes "name=a&amp;password=***&amp;posid=p". A
        /// null URL yields an empty string.
        /// </summary>
        private static string HidePassword(string url) => Regex.Replace(url ?? string.Empty, "(password=)[^&]*", "$1***");

        /// <summary>
        /// One client serves every request of every instance, so connections are reused rather than
        /// a client being created per call.
        /// </summary>
        private static readonly HttpClient sharedHttpClient = CreateHttpClient();

        private static HttpClient CreateHttpClient()
        {
            var httpclientHandler = new HttpClientHandler();
            httpclientHandler.ServerCertificateCustomValidationCallback = (HttpRequestMessage message, X509Certificate2 cert, X509Chain chain,
                System.Net.Security.SslPolicyErrors error) => true;
            return new HttpClient(httpclientHandler);
        }

        /// <summary>
        /// EnsureSuccessStatusCode throws for a non-success status. Only BriraRixTransaction
        /// catches this, so the query methods pass such errors and network failures on to their
        /// callers.
        /// </summary>
        private static async Task<string> BriraRixHttpGet(string url)
        {
            var response = await sharedHttpClient.GetAsync(url);
            response.EnsureSuccessStatusCode();
            var httpresponse = await response.Content.ReadAsStringAsync();
            return httpresponse;
        }

        /// <summary>
        /// 查询纸币
        /// </summary>
        public async Task<纸币数量> BriraRix查询纸币数量(string ip, string keys)
        {
            纸币数量 res;
            // Asks for EUR pieces with fill levels but without images; keys supplies the name and
            // password fragment.
            var url = $"https://{ip}/Brirarix3WS/index3.php?operation={Operation.getPiecesCurrency}&currencyId=EUR&includeImages=0&includeLevels=1&{keys}";
            // Repeats the request at once, with no delay, while the reply code is -2.
            do
            {
                string text = await BriraRixHttpGet(url);
                res = JsonConvert.DeserializeObject<纸币数量>(text);
                if (res?.pieces != null)
                {
                    // Tracks the previous piece's type so a source header prints only when the
                    // type changes. Starting at 未定义 makes the first piece print a header unless
                    // its own type is 未定义. Pieces of one type share a header only when they arrive
                    // one after another.
                    PieceType? type = PieceType.未定义;
                    var array = res.pieces;
                    foreach (var piece in array)
                    {
                        if (type != piece.Type)
                        {
                            Console.WriteLine($"\n来源:\t{piece.Type}");
                        }
                        Console.WriteLine($"\t面值:\t{piece.ValueFormatted}\tNivel:\t{piece.State}\t数量:\t{piece.LevelRecycler}\t数量:\t{piece.LevelRecycler}\t");
                        type = piece.Type;
                    }
                }
                text = null;
            }
            while (res?.code == -2);
            return res;
        }

        /// <summary>
        /// 检查硬件状态
        /// </summary>
        public async Task<Diagnosis> BriraRix查询状态(string ip)
        {
            Diagnosis res;
            var url = $"https://{ip}/Brirarix3WS/index3.php?operation={Operation.getDiagnosis}";
            res = new Diagnosis();
            // Loops without delay while the code is -2, printing the device list from each reply.
            do
            {
                var httpresponse = await BriraRixHttpGet(url);
                res = JsonConvert.DeserializeObject<Diagnosis>(httpresponse);
                var array = res?.response?.operation?.Devices;
                if (array!=null) foreach (var device in array)
                {
                    Console.WriteLine($"deviceName:\t{device.deviceName}\tdeviceType:\t{device.deviceType}\tportState:\t{device.portState}");
                    
                }
            }
            while (res?.code == -2);
            // Reached only after a reply whose code is not -2; a network error leaves this method
            // with an exception before this line.
            MoneypayIILastinfo = "BriraRix查询状态完成";
            return res;
        }

        /// <summary>
        /// 查询警报
        /// </summary>
        public async Task<零件警报> BriraRix查询零件警报(string ip)
        {
            var url = $"https://{ip}/Brirarix3WS/index3.php?operation={Operation.getAlerts}";
            零件警报 res = new 零件警报();
            // Loops without delay while the code is -2, listing the alerts of each reply.
            do
            {
                var httpresponse = await BriraRixHttpGet(url);
                res = JsonConvert.DeserializeObject<零件警报>(httpresponse);
                var array = res?.response?.operation?.alerts;
                if (array?.Any() == true)
                {
                    // Sorting by Source affects only the console listing; the returned object
                    // keeps the alerts in the order they arrived.
                    var array2 = array.OrderBy(a => a.Source);
                    foreach (var alert in array2)
                    {
                        Console.WriteLine($"来源:\t{alert.Source}\t面值:\t{alert.ValueFormatted}\tNivel:\t{alert.Type}");
                    }
                }
                
            }
            while (res?.code == -2);
            return res;

        }

        /// <summary>
        /// 收银机工作流
        /// </summary>
        /// <param name="amount">金额</param>
        /// <param name="ip">机器IP</param>
        /// <param name="keys">账号密码</param>
        /// <param name="posid">收银机标识</param>
        /// <param name="posuser">收银员标识</param>
        /// <param name="aliasid">未知参数</param>
        /// <returns>返回金额操作状态</returns>
        public async Task<decimal?> BriraRix收银机工作流(decimal amount, string ip, string keys, string posid, string posuser, string aliasid = null, OperationType type = OperationType.venta, bool display = false, bool log = false)
        {
            //res
            var res = await BriraRix收银机工作流Async(amount, ip, keys, posid, posuser, aliasid, type, display, log);
            //返回付款状态
            return res.OrderPaid;
        }

        /// <summary>
        /// 收银机工作流
        /// </summary>
        /// <param name="amount">金额</param>
        /// <param name="ip">机器IP</param>
        /// <param name="keys">账号密码</param>
        /// <param name="posid">收银机标识</param>
        /// <param name="posuser">收银员标识</param>
        /// <param name="aliasid">未知参数</param>
        /// <returns>返回所有状态值</returns>
        public async Task<BriraRixResult> BriraRix收银机工作流Async(decimal amount, string ip, string keys, string posid,
            string posuser, string aliasid = null, OperationType type = OperationType.venta, bool display = false, bool log = false)
        {
            // The result is filled in as the flow proceeds. Its OrderPaid is set only on the path
            // that reaches state F.
            var res = new BriraRixResult();
            // Marks the flow active. The start and poll loops below return early when another
            // caller clears this flag.
            IsPaying = true;
            MoneypayIILastinfo = "";
            FootInfo = "";
            // The amount is sent in whole cents, and the cast truncates. For example, 12.345
            // becomes 1234 and -5.00 becomes -500.
            var cents = (int)(amount * 100M);
            // A negative amount turns any type except retirar into pago, and then the sign is
            // dropped. For example, -5.00 as venta is sent as pago with 500 cents.
            if (cents < 0 && type != OperationType.retirar)
            {
                type = OperationType.pago;
            }
            cents = Math.Abs(cents);
            string urlbase = "https://" + ip + "/Brirarix3WS/index3.php?";
            string text2 = string.Format("{0}operation={1}&{2}&type={3}&posid={4}&posuser={5}",
                urlbase, Operation.startOperation, keys, (int)type, posid, posuser);
            // A zero amount sends no parameters, so BriraRix存钱, which passes 0, sends only the
            // type, posid and posuser.
            if (cents > 0) text2 += $"&parameters={{\"amount\":\"{cents}\"}}";
            // retirar and mal_entregado rebuild the whole query with aliasid and the amount,
            // sending the amount even when it is zero.
            switch (type)
            {
                case OperationType.retirar:
                case OperationType.mal_entregado:
                    text2 = string.Format("{0}operation={1}&{2}&type={3}&posid={4}&posuser={5}&aliasid={6}&parameters={{\"amount\":\"{7}\"}}",
                        urlbase, Operation.startOperation, keys, (int)type, posid, posuser, aliasid, cents);
                    break;
            }
            TransactionStatus status1;
            // retry counts both replies without an id and busy replies. Once it exceeds 10 at a
            // reply without an operation id, the flow returns Code 0 without raising the payment
            // event.
            int retry = 0;
            // The start loop ends only when a reply has code 1 and carries an operation id.
            do
            {
                try
                {
                    var status = await BriraRixTransaction(text2);
                    status1 = status;
                    OperationId = status?.response?.operation?.operationId;
                    // Without an operation id the start request is sent once more straight away,
                    // and continue jumps to the loop condition. A successful second send therefore
                    // ends the loop; otherwise the request repeats on the next pass.
                    if (!OperationId.HasValue)
                    {
                        Code = 0;
                        MoneypayIILastinfo = isES("Error", "机器出错");
                        res.Code = 0;
                        res.MoneypayIILastinfo = MoneypayIILastinfo;
                        Console.WriteLine(MoneypayIILastinfo);
                        status1 = await BriraRixTransaction(text2);
                        status = status1;
                        OperationId = status1?.response?.operation?.operationId;
                        if (retry > 10)
                        {
                            return res;
                        }
                        retry++;
                        continue;
                    }
                    // The reply carries an id but a code other than 1. If IsPaying was cleared in
                    // the meantime, the started operation is abandoned, the event reports false
                    // and the flow returns.
                    if (status?.code != 1)
                    {
                        Code = status.code;
                        Console.WriteLine(status?.response?.errorMessage);
                        if (!IsPaying)
                        {
                            await 放弃交易(keys, OperationId, ip);
                            MoneypayIILastinfo = isES("Cancelar transacción", "放弃交易");
                            res.MoneypayIILastinfo = MoneypayIILastinfo;
                            Console.WriteLine(MoneypayIILastinfo);
                            OnPayEvent(false);
                            return res;
                        }
                        else if (status?.code == -2)
                        {
                            //busy
                            MoneypayIILastinfo = isES("Ocupado", "机器忙");
                            Console.WriteLine(MoneypayIILastinfo);

                            // While the machine is busy, the running operation is queried, which
                            // also refreshes RunningOperationId and the message. After more than
                            // 100 retries, that running operation is abandoned, which also clears
                            // IsPaying.
                            var status2 = await BriraRix查询正在执行的任务(ip, keys);
                            var status3 = status2?.response?.operation;
                            if (retry > 100)
                            {
                                await 放弃交易(keys, status3?.OperationId, ip);

                            }
                            retry++;
                            status2 = null;
                            status3 = null;
                        }
                        else if (status?.code == -3 || status?.response?.errorMessage != null)
                        {
                            //error
                            MoneypayIILastinfo = status?.response?.errorMessage;
                        }
                        // Waits one second before the next start attempt after a non-success
                        // reply.
                        await Task.Delay(1000);
                    }
                }
                catch
                {
                    // Covers exceptions thrown inside this block. The fresh object lets the loop
                    // condition decide whether to send again.
                    status1 = new TransactionStatus();
                }
            }
            while (status1?.code != 1 || !OperationId.HasValue);

            // The operation is acknowledged before it is polled. At most 12 attempts are made, one
            // second apart, because retry3 is compared before it is incremented, and only after a
            // failed attempt.
            var text3 = string.Format("{0}operation={1}&{2}&operationId={3}", urlbase,
                Operation.acknowledgeOperationId, keys, OperationId);

            int retry3 = 0;
            do
            {
                status1 = await BriraRixTransaction(text3);
                if (status1?.code != 1) await Task.Delay(1000);
            }
            while (status1?.code != 1 && retry3++ <= 10);
            // If acknowledgement never succeeds, the operation is abandoned and the flow reports
            // false with the current Code and message.
            if (status1?.code != 1)
            {
                await 放弃交易(keys, OperationId, ip);
                res.Code = Code;
                res.MoneypayIILastinfo = MoneypayIILastinfo;
                OnPayEvent(false);
                return res;
            }

            MoneypayIILastinfo = isES("Procesando...", "处理中...");
            Console.WriteLine(MoneypayIILastinfo);
            // traspaso_a_casete opens the machine's unload page for this operation, rewriting
            // name= to username= for the web UI. Otherwise, display opens the splash page.
            if (type == OperationType.traspaso_a_casete)
            {
                var text4 = $"https://{ip}/Brirarix3Web/#/unload/{OperationId}/false/?{keys.Replace("name=", "username=")}";
                OpenBrowser(text4);
            }
            else if (display)
            {
                var text4 = "https://" + ip + "/Brirarix3Web/#/index.html#/splash/true";
                OpenBrowser(text4);
            }
            int retry2 = 0;
            bool hasTransactionCompleted = false;
            // Polls the operation state until it reaches F, normally once per second.
            var text5 = string.Format("{0}operation={1}&{2}&operationId={3}", urlbase, Operation.askOperation,
                keys, OperationId);
            TransactionStatus status4;
            do
            {
                status4 = await BriraRixTransaction(text5);
                if (status4?.response?.operation?.operation?.state != OperationState.F)
                {
                    // For a withdrawal, the cash-out request is sent once per flow and repeated
                    // without delay until it returns code 1. Polling then resumes after 200 ms,
                    // and hasTransactionCompleted prevents a second send.
                    if (type == OperationType.retirar && !hasTransactionCompleted)
                    {
                        var withoutMoney = new WithdrawMoney(100);
                        do
                        {
                            status1 = await 执行取款(keys, OperationId, ip, false, withoutMoney);
                        }
                        while (status1?.code != 1);

                        MoneypayIILastinfo = isES("Finalización del reembolso", "退款完成");
                        Console.WriteLine(MoneypayIILastinfo);
                        hasTransactionCompleted = true;
                        await Task.Delay(200);
                        continue;
                    }
                    // Builds the progress message from the poll reply. pago shows due and
                    // returned, retirar shows total and withdrawn, carga shows only the total, and
                    // venta and the other types show due and received.
                    switch (type)
                    {
                        case OperationType.pago:
                            MoneypayIILastinfo = $"{isES("Reembolso: ", "退款: ")}{status4?.Total:N2}{Environment.NewLine}"
                                + $"{(isES() ? "Retiro:  " : "已退: ")}{status4?.TotalOut:N2}{Environment.NewLine}";
                            break;
                        case OperationType.retirar:
                            MoneypayIILastinfo = $"[{isES(type.ToString(), type.GetDescription())}]{status4?.Total:N2}{Environment.NewLine}"
                                + $"{(isES() ? "Retiro:  " : "已取: ")}{status4?.TotalOut:N2}{Environment.NewLine}";
                            break;
                        case OperationType.carga:
                            MoneypayIILastinfo = $"[{isES(type.ToString(), type.GetDescription())}]{status4?.Total:N2}{Environment.NewLine}";
                            break;
                        case OperationType.venta:
                            MoneypayIILastinfo = $"{isES("Cobrar: ", "应收: ")}{status4?.Total:N2}{Environment.NewLine}"
                                + $"{(isES() ? "Recibir:  " : "已收: ")}{status4?.TotalIn:N2}{Environment.NewLine}";
                            break;
                        default:
                            MoneypayIILastinfo = $"[{isES(type.ToString(), type.GetDescription())}]{status4?.Total:N2}{Environment.NewLine}" +
                                $"{(isES() ? "Recibir:  " : "已收: ")}{status4?.TotalIn:N2}{Environment.NewLine}";
                            break;
                    }
                    Console.WriteLine($"{status4?.response?.operation?.operation?.state}, retry:{retry2}");
                    Console.WriteLine(MoneypayIILastinfo);

                    // Checked on every poll. A cleared IsPaying means another caller finished or
                    // abandoned the operation, so the flow abandons it too, reports Code 2 and
                    // raises the event with false.
                    if (!IsPaying)
                    {
                        Code = 2;
                        res.Code = 2;
                        await 放弃交易(keys, OperationId, ip);
                        MoneypayIILastinfo = isES("Cancelar transacción", "放弃交易");
                        res.MoneypayIILastinfo = MoneypayIILastinfo;
                        Console.WriteLine(MoneypayIILastinfo);
                        OnPayEvent(false);
                        return res;
                    }
                    else if (status4?.response?.operation?.operation?.state != OperationState.E && retry2 > 60)
                    {
                        Code = 3;
                        res.Code = 3;
                        await 放弃交易(keys, OperationId, ip);
                        MoneypayIILastinfo = isES("Espere a que la máquina de recolección pase tiempo, cancelar transacción", "等待收款机空闲超时,放弃交易");
                        res.MoneypayIILastinfo = MoneypayIILastinfo;
                        Console.WriteLine(MoneypayIILastinfo);
                        OnPayEvent(false);
                        return res;
                    }
                    else
                    {
                        retry2++;
                        await Task.Delay(1000);
                    }

                }
                else
                {
                    // In state F, no money moving in either direction gives Code 4; otherwise Code
                    // is 1. Missing totals count as zero.
                    if ((status4?.TotalIn ?? 0M) == 0M && (status4?.TotalOut ?? 0M) == 0M)
                    {
                        //Empty
                        Code = 4;
                        res.Code = 4;
                    }
                    else
                    {
                        Code = 1;
                        res.Code = 1;
                    }
                    MoneypayIILastinfo =
                        $"[{isES(type.ToString(), type.GetDescription())}] {isES("Cantidad", "金额")} {status4?.Total:N2}" +
                        $", {isES("In", "收入")} {status4?.TotalIn:N2}, {isES("Out", "输出")} {status4?.TotalOut:N2}, Estado:{status4?.response?.operation?.operation?.state}";
                    Console.WriteLine(MoneypayIILastinfo);
                }
            }
            while (status4?.response?.operation?.operation?.state != OperationState.F);

            // Marks the operation imported and stores OrderPaid. The event is then raised with
            // true whether or not the import request succeeded.
            status1 = await 完成操作(keys, urlbase, status4);
            OnPayEvent(true);
            res.Code = Code;
            res.MoneypayIILastinfo = MoneypayIILastinfo;
            // Uses the import reply's TotalPaid unless it is exactly zero. In that case it falls
            // back to OrderPaid, which 完成操作 has just set from the final poll's TotalPaid.
            res.OrderPaid = status1?.TotalPaid == 0M ? OrderPaid : status1?.TotalPaid;
            return res;
        }

        /// <summary>
        /// Sends setOperationImported for the current OperationId, not the id inside
        /// transactionStatus, retrying every 200 ms for up to 32 attempts. OrderPaid is then set
        /// from the given poll reply, or to zero when that reply lacks it.
        /// </summary>
        private async Task<TransactionStatus> 完成操作(string keys, string urlbase, TransactionStatus transactionStatus)
        {
            var text6 = string.Format("{0}operation={1}&{2}&operationId={3}", urlbase,
                        Operation.setOperationImported, keys, OperationId);

            TransactionStatus status1;
            var counter = 0;
            do
            {
                status1 = await BriraRixTransaction(text6);
                if (status1?.code != 1) await Task.Delay(200);
            }
            while (status1?.code != 1 && counter++ <= 30);
            Console.WriteLine("完成操作");
            OrderPaid = transactionStatus?.TotalPaid ?? default;
            return status1;
        }

        /// <summary>
        /// cancel selects an abandon instead of a cash transaction. The withdrawal value goes into
        /// the params parameter as JSON.
        /// </summary>
        private async Task<TransactionStatus> 执行取款(string keys, int? operationId, string ip, bool cancel, WithdrawMoney value)
        {
            return await 完成或放弃交易(keys, operationId, ip, cancel ? FinishOperationType.放弃交易 : FinishOperationType.现金交易, value);
        }

        /// <summary>
        /// Clears IsPaying before sending, so a running sale flow notices at its next check.
        /// </summary>
        private async Task<TransactionStatus> 完成交易(string keys, int? operationId, string ip)
        {
            IsPaying = false;
            return await 完成或放弃交易(keys, operationId, ip, FinishOperationType.完成交易);
        }

        private async Task<TransactionStatus> 放弃交易(string keys, int? operationId, string ip)
        {
            Code = 5;
            IsPaying = false;
            return await 完成或放弃交易(keys, operationId, ip, FinishOperationType.放弃交易);
        }

        private async Task<TransactionStatus> 完成或放弃交易(string keys, int? operationId, string ip,
            FinishOperationType type, WithdrawMoney value = null)
        {
            // A null, zero or negative id sends nothing and returns null, so callers must handle a
            // null result.
            if (operationId == null || operationId <= 0) return null;
            TransactionStatus result;
            var url = $"https://{ip}/Brirarix3WS/index3.php?operation={Operation.finishOperation}&{keys}&operationId={operationId}&type={(int)type}";
            // name only labels the failure log. With a withdrawal value it becomes 取钱, and the
            // value is appended as JSON in params.
            var name = $"放弃";
            if (value != null)
            {
                name = $"取钱";
                url += "&params=" + JsonConvert.SerializeObject(value);
            }
            var counter = 0;
            // Retries every 200 ms. The 32nd failed reply, when counter is above 30, ends the loop
            // with that reply and a failure note in FootInfo. A success writes the finish type and
            // operation id to FootInfo.
            while (true)
            {
                var result1 = await BriraRixTransaction(url);

                if (result1?.code != 1)
                {
                    if (counter > 30)
                    {
                        Console.WriteLine($"{name}操作失败  ({operationId})");
                        FootInfo = isES() ? $"Abandonar la operación fallida  ({operationId})" : $"{name}操作失败  ({operationId})";
                        result = result1;
                        break;
                    }
                    else
                    {
                        Console.WriteLine(result1?.response?.errorMessage);
                        await Task.Delay(200);
                        counter++;
                    }
                }

                if (result1?.code == 1)
                {
                    FootInfo = $"{(isES(type.GetDescription(), $"{type}"))} ({operationId})";
                    Console.WriteLine(FootInfo);
                    result = result1;
                    break;
                }
            }
            return result;
        }

        /// <summary>
        /// 查询正在执行的任务
        /// </summary>
        /// <param name="ip">机器IP</param>
        /// <param name="keys">账号密码</param>
        /// <returns>运行中参数</returns>
        public async Task<正在执行的任务> BriraRix查询正在执行的任务(string ip, string keys)
        {
            // Repeats immediately while the code is -2. Each parsed reply updates FootInfo, the
            // status message and RunningOperationId.
            正在执行的任务 res;
            string url = $"https://{ip}/Brirarix3WS/index3.php?operation={Operation.askOperationExecuting}&{keys}";
            正在执行的任务.Operation operation;
            do
            {
                string text3 = await BriraRixHttpGet(url);
                res = JsonConvert.DeserializeObject<正在执行的任务>(text3);
                operation = res?.response?.operation;
                if (res != null)
                {
                    Console.WriteLine($"code:\t{res?.code}\tOperationId:\t{operation?.OperationId}\tPosId:\t{operation?.PosId}\tAmount:\t{operation?.Amount}");
                    FootInfo = isES() ? $"code:\t{res?.code}\tOperationId:\t{operation?.OperationId}\tPosId:\t{operation?.PosId}\tAmount:\t{operation?.Amount}" : $"code:\t{res?.code}\tOperationId:\t{operation?.OperationId}\tPosId:\t{operation?.PosId}\tAmount:\t{operation?.Amount}";
                    // The amount arrives in cents and is shown divided by 100 with two decimals,
                    // so 1250 shows as 12.50. A null amount shows nothing.
                    MoneypayIILastinfo = "请等待," + operation?.PosId + "正在" + operation?.Type?.GetDescription() +
                        " (C:" + operation?.Canceled + ") 金额:" + (operation?.Amount==null?null:$"{operation?.Amount/100M:N2}") + "...";
                    Console.WriteLine(MoneypayIILastinfo);
                    RunningOperationId = operation?.OperationId;
                }
                text3 = null;
                operation = null;
            }
            while (res?.code == -2);
            return res;

        }
    }
}
