/*
 * Reads weights from a serial-port scale in one of two modes picked by ScaleType. With type 1,
 * port work goes to ScaleADC200Service, and the constructor hooks a handler onto the static
 * SerialPortUtils.OnFrame event that parses semicolon-separated text frames into the shared Weight
 * field, which GetWeightOnce then polls. Any other type uses a byte protocol directly: GetWeight
 * opens the port, sends a 0x05 enquiry, runs CalcWeight over SerialPortUtils.Buffer until a frame
 * decodes, and closes the port again. Worker, GetWeightLoop and GetWeightOnce repeat that read
 * with delays, and the loops inside GetWeight run only while AutoRefreshCancelTokenSource is set
 * and not cancelled.
 */
using DORVOLIO.Extensions;
using DORVOLIO.Util;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.IO.Ports;
using System.Linq;
using System.Text;
using System.Threading;
using System.Threading.Tasks;

namespace DORVOLIO
{
    public class ScaleService : IDisposable
    {
        /// <summary>
        /// Byte values of the direct protocol's frame. CalcWeight maps the status byte with the
        /// STA_ values and checks the other frame bytes with matching literals. GetWeight ends its
        /// first polling loop when the first received byte equals 就绪.
        /// </summary>
        public const byte SOH_开始发送 = 1;
        public const byte STX_数据项起始符 = 2;
        public const byte STA_稳定 = 0x53;
        public const byte STA_不稳定 = 0x55;
        public const byte STA_异常 = 0x46;
        public const byte SIGN_负 = 0x2D;
        public const byte SIGN_正 = 0x20;
        public const byte WEIGHT_ASCII_零 = 48;
        public const byte WEIGHT_ASCII_点 = 46;
        public const byte ETX_数据项结束符 = 3;
        public const byte STX_结束发送 = 4;
        public const byte 就绪 = 6;
        public const byte 空格 = 32;
        /// <summary>
        /// Called with every decoded reading, stable or not, so it may fire many times during one
        /// GetWeight call.
        /// </summary>
        public Action<ScaleResult> OnScaleSuccessfulEvent;
        public Action<string> OnScaleFail = null;
        public Action<string> OnScaleStatus = null;
        public Action<bool> OnScaleReady = null;
        /// <summary>
        /// Set only through the ADC service's ready callback; until it is true the type 1 frame
        /// handler drops every frame.
        /// </summary>
        public bool ScaleReady = false;
        /// <summary>
        /// Last reading parsed from a type 1 frame; GetWeightOnce polls it.
        /// </summary>
        public ScaleResult Weight;
        public int ScaleType { get; set; }
        public ScaleADC200Service ScaleADC200Service { get; set; }
        /// <summary>
        /// Weight is in the unit named by Unit; CalcWeight sets "KG" only when the value text ends
        /// with KG, otherwise the default "G" stays.
        /// </summary>
        public class ScaleResult
        {
            public ScaleStatus Status { get; set; }
            public decimal Weight { get; set; }
            public string Unit { get; set; } = "G";
        }
        /// <summary>
        /// CalcWeight maps the raw status byte through an explicit switch, so these numbers are
        /// never compared with received bytes. GetWeight returns 放弃重试 when the port cannot be
        /// opened, and GetWeightOnce stops on it.
        /// </summary>
        public enum ScaleStatus
        {
            未知 = 0, 稳定 = 53, 不稳定 = 55, 异常 = 46,
            放弃重试 = 999,
        }
        /// <summary>
        /// Shared stop signal for Worker, GetWeightOnce and GetWeight's inner loops. A null source
        /// counts as cancelled: loop conditions become false and each Task.Delay gets an
        /// already-cancelled token and throws TaskCanceledException. Dispose and the error paths
        /// stop work by setting it to null.
        /// </summary>
        private CancellationTokenSource AutoRefreshCancelTokenSource { get; set; }
        /// <summary>
        /// Holds the exact delegate added to the static OnFrame event so Dispose can remove it;
        /// until then the static event keeps the handler, and this instance, reachable.
        /// </summary>
        private Action UnsubscribeFrame;
        public bool Debug = false;
        /// <summary>
        /// For type 1 the fail and status callbacks are copied onto the ADC service once, so
        /// reassigning them here later does not reach it. Readiness is forwarded through a lambda
        /// that reads OnScaleReady on each call.
        /// </summary>
        public ScaleService(int scaleType = 0, Action<ScaleResult> onScaleSuccessfulEvent = null, Action<string> onScaleFail = null, Action<string> onScaleStatus = null, string ScaleKey = null)
        {
            ScaleType = scaleType;
            OnScaleSuccessfulEvent = onScaleSuccessfulEvent;
            OnScaleFail = onScaleFail;
            OnScaleStatus = onScaleStatus;
            if (scaleType == 1)
            {
                ScaleADC200Service ??= new ScaleADC200Service();
                ScaleADC200Service.ScaleKey = ScaleKey;
                ScaleADC200Service.OnScaleFail = OnScaleFail;
                ScaleADC200Service.OnScaleStatus = OnScaleStatus;
                ScaleADC200Service.OnScaleReady += (ready) =>
                {
                    ScaleReady = ready;
                    HWLog.Log($"就绪 {ready}");
                    OnScaleReady?.Invoke(ready);
                };
                void FrameHandler(string str)
                {
                    if (!ScaleReady)
                        return;
                    HWLog.Log($"截断数据:{str}");
                    // Only frames starting "4;1;" (stable) or "4;0;" (unstable), each followed by
                    // two spaces, carry a weight. Example: "4;0;  250" splits to words[2] "  250",
                    // which is trimmed and parsed as the integer 250 with status 不稳定.
                    var isStable = str.StartsWith("4;1;  ");
                    var isUnstable = str.StartsWith("4;0;  ");
                    if (isStable || isUnstable)
                    {
                        var words = str.Split(';');
                        var w = words[2].Trim(' ');
                        var cweight = int.Parse(w);
                        Weight = new ScaleResult() { Unit = "G", Weight = cweight, Status = isStable ? ScaleStatus.稳定 : ScaleStatus.不稳定 };
                        HWLog.Log($"{Weight.Status} {Weight.Weight} unit:{Weight.Unit}");
                        OnScaleSuccessfulEvent?.Invoke(Weight);
                    }
                    else
                    {
                        // Any other frame clears the reading so GetWeightOnce does not return a
                        // stale value.
                        Weight = null;
                    }
                }
                SerialPortUtils.OnFrame += FrameHandler;
                UnsubscribeFrame = () => SerialPortUtils.OnFrame -= FrameHandler;
            }
        }
        public void Dispose()
        {
            // Only type 1 owns a frame subscription and an ADC service. For every type, nulling
            // the token source ends running loops as described at the field.
            if (ScaleType == 1)
            {
                UnsubscribeFrame?.Invoke();
                UnsubscribeFrame = null;
                ScaleADC200Service?.Dispose();
            }
            AutoRefreshCancelTokenSource = null;
        }
        public void Worker(string comName = "COM1", int inv = 100, bool debug = false)
        {
            Debug = debug;
            if (ScaleType == 1)
            {
                ScaleADC200Service?.Worker(comName, inv, debug, 115200);
                return;
            }
            // Runs in the background and returns at once. The loop reads the property on every
            // pass, so replacing or nulling the source elsewhere also affects it. The direct path
            // always uses 9600 baud here and the ADC path 115200.
            AutoRefreshCancelTokenSource = new CancellationTokenSource();
            Task.Run(async () =>
            {
                try
                {
                    while (!(AutoRefreshCancelTokenSource?.IsCancellationRequested ?? true))
                    {
                        await GetWeight(comName, false, 9600);
                        await Task.Delay(inv, AutoRefreshCancelTokenSource?.Token ?? new CancellationToken(true));
                    }
                }
                catch (TaskCanceledException)
                {
                }
                catch (Exception ex)
                {
                    // A null or cancelled source ends the loop silently above; any other failure
                    // clears the source and is reported through OnScaleFail.
                    HWLog.Log(ex.Message);
                    AutoRefreshCancelTokenSource = null;
                    OnScaleFail?.Invoke("电子秤连接错误:" + ex.Message);
                }
            });
        }
        /// <summary>
        /// 获取重量，单位：克
        /// </summary>
        public async Task<ScaleResult> GetWeightLoop(string comName = "COM1", int? inv = null, bool debug = false, int baud = 9600)
        {
            Debug = debug;
            if (ScaleType == 1)
            {
                ScaleADC200Service ??= new ScaleADC200Service();
                var adcResult = await ScaleADC200Service.GetWeightLoop(comName, inv, debug, 115200);
                return adcResult;
            }
            // Never returns in the direct mode; without inv it waits for a console line between
            // reads. No token source is created here, so GetWeight's polling loops run only if
            // Worker or GetWeightOnce left one set.
            while (true)
            {
                await GetWeight(comName, false, baud);
                if (!inv.HasValue) Console.ReadLine();
                else await Task.Delay(inv.Value);
                HWLog.Log("", false);
                HWLog.Log("", false);
                HWLog.Log("", false);
            }
        }
        /// <summary>
        /// 获取重量，单位：克
        /// </summary>
        public async Task<decimal?> GetWeightOnce(string comName = "COM1", int inv = 100, bool debug = false, int retry = 10, int baud = 9600)
        {
            Debug = debug;
            // The new source also becomes the signal read by GetWeight and by any running Worker
            // loop.
            AutoRefreshCancelTokenSource = new CancellationTokenSource();
            if (ScaleType == 1)
            {
                // Cleared first so only frames arriving after this call can end the loop.
                Weight = null;
                ScaleADC200Service ??= new ScaleADC200Service();
                var result = await ScaleADC200Service.Init(comName, debug, baud);
                try
                {
                    
                    // Polls Weight every inv ms, and retry counts delays, so retry 10 with inv 100
                    // gives up after about one second. A stable positive reading is divided by
                    // 1000, e.g. 1250 becomes 1.25.
                    while (!(AutoRefreshCancelTokenSource?.IsCancellationRequested ?? true))
                    {
                        var current = Weight;
                        if (current != null && current.Status == ScaleStatus.稳定 && current.Weight > 0)
                        {
                            return current.Weight/1000;
                        }
                        if (current?.Status == ScaleStatus.放弃重试)
                        {
                            // Cancelling the shared source also stops other loops that read it.
                            AutoRefreshCancelTokenSource.Cancel();
                            return null;
                        }

                        await Task.Delay(inv, AutoRefreshCancelTokenSource?.Token ?? new CancellationToken(true));
                        if (--retry <= 0) return null;
                    }
                }
                catch (TaskCanceledException)
                {
                }
                catch (Exception ex)
                {
                    HWLog.Log(ex.Message);
                    AutoRefreshCancelTokenSource = null;
                    OnScaleFail?.Invoke("电子秤连接错误:" + ex.Message);
                }
                // Reached when the loop stops without returning; gives the stored frame weight or
                // null.
                return Weight?.Weight;
            }
            else
            {
                try
                {
                    while (!(AutoRefreshCancelTokenSource?.IsCancellationRequested ?? true))
                    {
                        // Each pass is a full GetWeight that opens and closes the port; retry
                        // counts these passes.
                        var gramWeight = await GetWeight(comName, debug, baud);
                        if (gramWeight != null && gramWeight.Status == ScaleStatus.稳定 && gramWeight.Weight > 0)
                        {
                            return gramWeight.Weight;
                        }
                        if (gramWeight?.Status == ScaleStatus.放弃重试)
                        {
                            AutoRefreshCancelTokenSource.Cancel();
                            return null;
                        }

                        await Task.Delay(inv, AutoRefreshCancelTokenSource?.Token ?? new CancellationToken(true));
                        if (--retry <= 0) return null;
                    }
                }
                catch (TaskCanceledException)
                {
                }
                catch (Exception ex)
                {
                    HWLog.Log(ex.Message);
                    AutoRefreshCancelTokenSource = null;
                    OnScaleFail?.Invoke("电子秤连接错误:" + ex.Message);
                }
                return null;
            }
        }
        public async Task ResetScale(int type)
        {
            // Other scale types have no reset, and the call does nothing.
            if (ScaleType == 1 )
            {
                ScaleADC200Service ??= new ScaleADC200Service();
                await ScaleADC200Service.Reset(type);
            }
        }
        /// <summary>
        /// 获取重量，单位：克
        /// </summary>
        public async Task<ScaleResult> GetWeight(string comName = "COM1", bool debug = false, int baud = 9600)
        {
            Debug = debug;
            if (ScaleType == 1)
            {
                ScaleADC200Service ??= new ScaleADC200Service();
                var scaleResult = await ScaleADC200Service.GetWeight(comName, debug, baud, false);
                return scaleResult;
            }
            else
            {
                byte[] 检查设备 = new byte[] { 0x05 };
                if (Debug) HWLog.Log($"Scale init...");
                int retry = 0;
                try
                {
                    ScaleResult result = null;
                    // A null from OpenClosePort means the port could not be opened; the 放弃重试
                    // result tells callers to stop retrying.
                    if (SerialPortUtils.OpenClosePort(comName, baud, debug) == null)
                    {
                        OnScaleFail?.Invoke("电子秤连接错误: 端口"+comName+"无效");
                        result = new ScaleResult() { Status = ScaleStatus.放弃重试};
                        return result;
                    }

                    SerialPortUtils.SendData(检查设备);
                    await Task.Delay(100);
                    SerialPortUtils.ClearRecvData();
                    // First loop: resends the enquiry every 100 ms until the first buffered byte
                    // equals 就绪, returning early if a stable frame decodes on the way.
                    while (!(AutoRefreshCancelTokenSource?.IsCancellationRequested ?? true) && SerialPortUtils.Buffer?.FirstOrDefault() != 就绪)
                    {
                        await Task.Delay(100, AutoRefreshCancelTokenSource?.Token ?? new CancellationToken(true));
                        result = CalcWeight(SerialPortUtils.Buffer);
                        if (result != null && result.Status == ScaleStatus.稳定)
                        {
                            SerialPortUtils.ClearRecvData();
                            SerialPortUtils.OpenClosePort(comName);
                            return result;
                        }
                        else if (SerialPortUtils.Buffer?.FirstOrDefault() != 就绪)
                        {
                            // Passes with retry 0, 1 and 2 only resend. On the fourth pass retry
                            // is 3, so the buffer is cleared and counting restarts, giving a clear
                            // on every third pass after that.
                            if (retry > 2)
                            {
                                HWLog.Log($"Scale init fail...");
                                SerialPortUtils.ClearRecvData();
                                retry = 0;
                            }
                            SerialPortUtils.SendData(检查设备);
                            retry++;
                        }
                    }
                    if (Debug) HWLog.Log($"Scale start...");
                    SerialPortUtils.SendData(检查设备);
                    SerialPortUtils.ClearRecvData();
                    retry = 0;
                    // result may already hold an unstable frame from the first loop, in which case
                    // this loop is skipped and that frame is returned. Otherwise it polls up to
                    // ten times at 100 ms and then resends and clears. Any decoded frame, stable
                    // or not, ends the loop.
                    while (!(AutoRefreshCancelTokenSource?.IsCancellationRequested ?? true) && result == null)
                    {

                        result = CalcWeight(SerialPortUtils.Buffer);
                        if (result == null && retry < 10)
                        {
                            await Task.Delay(100, AutoRefreshCancelTokenSource?.Token ?? new CancellationToken(true));
                            retry++;
                        }
                        else if (result == null || result.Status != ScaleStatus.稳定)
                        {
                            SerialPortUtils.SendData(检查设备);
                            SerialPortUtils.ClearRecvData();
                            retry = 0;
                        }
                    }
                    // The one-argument OpenClosePort call follows both normal returns made after
                    // the port was opened.
                    SerialPortUtils.OpenClosePort(comName);
                    return result;
                }
                catch (Exception)
                {
                    throw;
                }
            }

        }
        /// <summary>
        /// 计算重量
        /// </summary>
        public ScaleResult CalcWeight(List<byte> bytes)
        {
            try
            {
                if (bytes == null || bytes.Count < 8)
                {
                    return null;
                }
                int stx = -1;
                int etx = -1;
                // Scanning backwards finds the last 0x04 and the nearest 0x01 before it, so the
                // newest complete frame wins when the buffer holds several. Spans shorter than
                // nine bytes are rejected.
                for (int index = bytes.Count - 1; index >= 0; index--)
                {
                    if (bytes[index] == 0x04 && etx == -1)
                    {
                        etx = index;
                    }
                    if (bytes[index] == 0x01 && etx != -1)
                    {
                        stx = index;
                        break;
                    }
                }
                if (stx == -1 || etx == -1 || etx - stx < 8)
                {
                    return null;
                }
                var buffer = bytes.Skip(stx).Take(etx - stx + 1).ToList();
                //开始发送 : 01H
                //数据项开始符 : 02H
                //执行状态: 53H(稳定) 55H(不稳定) 46H(异常) 
                //符号: 2DH("-" 负) 20H(" " 正)  
                //数值: 30H-39H("0"-"9") ,2EH(".")
                //数据项结束符: 03H 
                //结束发送: 04H
                {

                    //第1字符 开始发送 : 01H
                    //第2字符 数据项开始符 : 02H
                    //第3字符 执行状态
                    //第4字符 符号
                    //第5、6、7、8、9、10、11、12字符 数值
                    //第13字符 物理量单位
                    //第14字符 换行 LF:0A
                    //第15字符 校验和BCC : (待计算)
                    //第16字符 回车 CR: 0D
                    //第17字符 结束发送 : 04H
                    if (buffer[0] == 0x01 && buffer[1] == 0x02 && buffer[3] == (byte)' ' && buffer.Last() == 4)
                    {
                        // Only the positive sign byte passes the check above; a negative sign is
                        // logged as invalid. The first four bytes and the last three are dropped,
                        // and the rest is read as a number with an optional unit.
                        var tmp1 = buffer.Take(buffer.Count - 3).Skip(4);//排除第15,16,17
                        string temps = System.Text.Encoding.UTF8.GetString(tmp1.ToArray());
                        HWLog.Log(temps);
                        if (temps.Length > 0)
                        {
                            // Example: "12,5KG" becomes "12.5KG" with unit KG, and TrimEnd strips
                            // the trailing K and G characters, leaving 12.5.
                            temps = temps.Replace(",", ".");
                            var result = new ScaleResult()
                            {
                                Unit = temps.EndsWith("KG") ? "KG" : "G"
                            };
                            var s = temps.TrimEnd(result.Unit.ToCharArray());
                            result.Weight = decimal.Parse(s);
                            // Unrecognised status bytes map to 未知.
                            result.Status = buffer[2] switch
                            {
                                STA_不稳定 => ScaleStatus.不稳定,
                                STA_异常 => ScaleStatus.异常,
                                STA_稳定 => ScaleStatus.稳定,
                                _ => ScaleStatus.未知
                            };
                            HWLog.Log($"{result.Status} {result.Weight} unit:{result.Unit}");
                            OnScaleSuccessfulEvent?.Invoke(result);
                            return result;
                        }
                    }
                    else
                    {
                        HWLog.Log("数据不合法");
                    }
                }
            }
            catch (Exception e)
            {
                // Parse failures are logged and end in null, as do frames that fail the checks.
                HWLog.Log("出错 " + e.Message);
            }
            return null;
        }
    }
}
