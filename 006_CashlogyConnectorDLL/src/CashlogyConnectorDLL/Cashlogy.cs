using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using System.Threading.Tasks;

namespace CashlogyConnectorDLL
{
    /// <summary>
    /// 收银机: the Cashlogy machine, reached through its connector program on a TCP port of this computer
    /// (Host and Port are settings). Each command is "#CMD#arg#...#" in ASCII; each reply is "#code#data#...#"
    /// with code "0" for success or a WR:/ER: code (see 返回状态). Amounts travel in cents.
    /// </summary>
    public class Cashlogy
    {
        public static string Host { get; set; } = "127.0.0.1";
        public static int Port { get; set; } = 8092;

        private readonly SemaphoreSlim gate = new SemaphoreSlim(1, 1);
        private TcpClient client;
        private NetworkStream stream;

        public bool IsBusy { get; private set; }
        public bool IsError { get; private set; }
        public string message { get; private set; } = "";

        /// <summary> 货币下限提示 </summary>
        public List<CurrencyLevel> 货币下限警告 { get; set; } = new List<CurrencyLevel>();

        /// <summary>
        /// Connects to the machine and initialises it; a machine that can't be reached leaves IsError set and the
        /// reason in message.
        /// </summary>
        public Cashlogy()
        {
            IsBusy = true;
            try
            {
                message = Task.Run(() => 初始化Async()).GetAwaiter().GetResult();
            }
            catch (Exception ex)
            {
                IsError = true;
                message = ex.Message;
            }
            IsBusy = false;
        }

        private async Task<string> 发送原始命令Async(string cmd)
        {
            await gate.WaitAsync();
            IsBusy = true;
            try
            {
                if (client == null || !client.Connected)
                {
                    client?.Close();
                    client = new TcpClient();
                    await client.ConnectAsync(Host, Port);
                    stream = client.GetStream();
                }

                var bytes = Encoding.ASCII.GetBytes(cmd);
                await stream.WriteAsync(bytes, 0, bytes.Length);
                var reply = new StringBuilder();
                var buffer = new byte[4096];
                do
                {
                    var n = await stream.ReadAsync(buffer, 0, buffer.Length);
                    if (n == 0) break;
                    reply.Append(Encoding.UTF8.GetString(buffer, 0, n));
                } while (reply.Length < 2 || reply[reply.Length - 1] != '#' || stream.DataAvailable);

                IsError = false;
                return reply.ToString();
            }
            catch (Exception ex)
            {
                client?.Close();
                client = null;
                IsError = true;
                message = ex.Message;
                return null;
            }
            finally
            {
                IsBusy = false;
                gate.Release();
            }
        }

        /// <summary>
        /// Sends a command and reads its reply as a 返回结果 (status and data items).
        /// </summary>
        public async Task<返回结果> 发送命令Async(string cmd)
        {
            var reply = await 发送原始命令Async(cmd);
            return 返回状态.检查返回状态(reply);
        }

        /// <summary>
        /// Sends a command: on success its data ("#0#2000#" gives "2000", several items are joined by '#'), or
        /// "0" when the reply has none; on failure the reply's code ("ER:BUSY") or the connection error.
        /// </summary>
        public async Task<string> 发送并处理命令Async(string cmd)
        {
            var reply = await 发送原始命令Async(cmd);
            if (reply == null) return message;
            var items = reply.Split('#');
            var code = items.Length > 1 ? items[1] : reply;
            if (code != 返回状态.正常 && code != 返回状态.正常返回信息) return code;
            return items.Length > 3 ? string.Join("#", items.Skip(2).Take(items.Length - 3)) : code;
        }

        private static decimal 分转元(string cents) =>
            decimal.TryParse(cents, NumberStyles.Integer, CultureInfo.InvariantCulture, out var value) ? value / 100 : 0;

        public Task<string> 初始化Async() => 发送并处理命令Async(命令.初始化);

        public Task<string> 断开机器Async() => 发送并处理命令Async(命令.断开机器);

        /// <summary>All the cash in the machine, in euros.</summary>
        public async Task<decimal> 核查总现金Async(string cmd = 命令.会计核查.总现金) => 分转元(await 发送并处理命令Async(cmd));

        public Task<string> 每天查询保养状态Async() => 发送并处理命令Async(命令.维护.每天查询保养状态);

        public Task<string> 交班结算Async() => 发送并处理命令Async(命令.算账.交班结算);

        public Task<string> 取钱回款Async() => 发送并处理命令Async(命令.换钱.取钱回款);

        public Task<string> 取走纸币中转箱Async() => 发送并处理命令Async(命令.换钱.取走纸币中转箱());

        /// <summary>Pays the amount (euros) out of the machine.</summary>
        public Task<string> 付款Async(string value) =>
            发送并处理命令Async(命令.算账.找钱(Convert.ToInt32(Convert.ToDecimal(value) * 100)));

        /// <summary>
        /// Pays a refund (euros) out of the machine: the cents paid as text, or "0" when nothing could be paid.
        /// </summary>
        public async Task<string> 退款Async(string value)
        {
            var res = await 发送命令Async(命令.算账.找钱(Convert.ToInt32(Convert.ToDecimal(value) * 100)));
            return res.状态 == 状态.成功 || res.状态 == 状态.正常返回信息 ? res.信息.FirstOrDefault() ?? "0" : "0";
        }

        /// <summary>
        /// Collects a sale on the machine's own screen: { cash received, change given } in euros, or null when the
        /// machine refused or was cancelled.
        /// </summary>
        public async Task<List<decimal>> 收钱Async(string 操作员, string caja编号, decimal 金额)
        {
            var res = await 发送命令Async(命令.算账.收钱(操作员, caja编号, Convert.ToInt32(金额 * 100)));
            if (res.状态 != 状态.成功 || res.信息.Count < 2) return null;
            return new List<decimal> { 分转元(res.信息[0]), 分转元(res.信息[1]) };
        }

        /// <summary>The money of all denominations, in euros.</summary>
        public async Task<decimal> 货币总金额II() => 分转元(await 发送并处理命令Async(命令.会计核查.全部类型货币总金额));

        /// <summary>
        /// The level of every denomination: the machine answers one "cents:count:state" item per denomination.
        /// </summary>
        private async Task<List<CurrencyLevel>> 货币数量Async()
        {
            var res = await 发送命令Async(命令.会计核查.全部类型货币总数量);
            if (res.状态 != 状态.成功 && res.状态 != 状态.正常返回信息) return null;
            return res.信息.Select(a => a.Split(':')).Where(a => a.Length == 3)
                .Select(a => new CurrencyLevel
                {
                    面值 = 分转元(a[0]),
                    数量 = int.Parse(a[1], CultureInfo.InvariantCulture),
                    状态 = (命令.会计核查.货币数量状态)int.Parse(a[2], CultureInfo.InvariantCulture)
                }).ToList();
        }

        /// <summary>
        /// Fills 货币下限警告 with the denominations that hold fewer pieces than 下限; returns how many they are.
        /// </summary>
        public async Task<int> 检查货币数量(int 下限)
        {
            var levels = await 货币数量Async() ?? new List<CurrencyLevel>();
            货币下限警告 = levels.Where(a => a.数量 < 下限).ToList();
            return 货币下限警告.Count;
        }

        /// <summary>
        /// Checks for denominations that are empty or nearly empty. 显示全部 lists every denomination in the result;
        /// 忽略20以上 leaves out 20 euros and above, which change is not paid in.
        /// </summary>
        public async Task<货币数量检查结果> 检查货币数量II(bool 显示全部, bool 忽略20以上)
        {
            var levels = await 货币数量Async();
            if (levels == null) return new 货币数量检查结果 { Code = -1, Message = message };
            var low = levels.Where(a => a.状态 == 命令.会计核查.货币数量状态.空了Vacío || a.状态 == 命令.会计核查.货币数量状态.几乎空了CasiVacio)
                .Where(a => !忽略20以上 || a.面值 < 20).ToList();
            货币下限警告 = low;
            return new 货币数量检查结果
            {
                Code = low.Count == 0 ? 0 : 1,
                Message = low.Count == 0 ? "OK" : string.Join(", ", low.Select(a => $"{a.面值:N2} x {a.数量}")),
                CurrencyLevel = 显示全部 ? levels : low
            };
        }
    }
}
