using DORVOLIO.Util;
using System;
using System.Threading;
using System.Threading.Tasks;

namespace DORVOLIO
{
    /// <summary>
    /// Scale ADC200 on a serial port (115200 baud): it sends text frames "4;1;  weight" (stable) or
    /// "4;0;  weight" (unstable), weight in grams. The scale's own commands are not in this
    /// repository: this service opens the port, reports ready, and reads the frames the scale sends.
    /// </summary>
    public class ScaleADC200Service : IDisposable
    {
        private CancellationTokenSource worker;
        private ScaleService.ScaleResult last;

        public string ScaleKey { get; set; }
        public Action<string> OnScaleFail { get; set; }
        public Action<string> OnScaleStatus { get; set; }
        public event Action<bool> OnScaleReady;

        public ScaleADC200Service()
        {
            SerialPortUtils.OnFrame += OnFrame;
        }

        private void OnFrame(string frame)
        {
            var stable = frame.StartsWith("4;1;");
            if (!stable && !frame.StartsWith("4;0;")) return;
            var parts = frame.Split(';');
            if (parts.Length > 2 && int.TryParse(parts[2].Trim(' '), out var grams))
                last = new ScaleService.ScaleResult { Weight = grams, Unit = "G", Status = stable ? ScaleService.ScaleStatus.稳定 : ScaleService.ScaleStatus.不稳定 };
        }

        /// <summary>
        /// Opens the port; tells OnScaleReady whether the scale can be read.
        /// </summary>
        public Task<bool> Init(string comName, bool debug = false, int baud = 115200)
        {
            var ok = SerialPortUtils.OpenClosePort(comName, baud, debug) != null;
            if (!ok) OnScaleFail?.Invoke("电子秤连接错误: 端口" + comName + "无效");
            else OnScaleStatus?.Invoke(comName);
            OnScaleReady?.Invoke(ok);
            return Task.FromResult(ok);
        }

        /// <summary>
        /// The next frame the scale sends (waits up to one second), or 放弃重试 when the port can't be opened.
        /// </summary>
        public async Task<ScaleService.ScaleResult> GetWeight(string comName = "COM1", bool debug = false, int baud = 115200, bool close = false)
        {
            if (!await Init(comName, debug, baud)) return new ScaleService.ScaleResult { Status = ScaleService.ScaleStatus.放弃重试 };
            last = null;
            for (int i = 0; i < 10 && last == null; i++) await Task.Delay(100);
            if (close) SerialPortUtils.OpenClosePort(comName);
            return last;
        }

        /// <summary>
        /// Reads until a stable weight above zero comes, waiting inv ms between readings.
        /// </summary>
        public async Task<ScaleService.ScaleResult> GetWeightLoop(string comName = "COM1", int? inv = null, bool debug = false, int baud = 115200)
        {
            while (true)
            {
                var result = await GetWeight(comName, debug, baud);
                if (result == null) { await Task.Delay(inv ?? 100); continue; }
                if (result.Status == ScaleService.ScaleStatus.放弃重试) return result;
                if (result.Status == ScaleService.ScaleStatus.稳定 && result.Weight > 0) return result;
                await Task.Delay(inv ?? 100);
            }
        }

        /// <summary>
        /// Keeps the port open in the background; the frames reach ScaleService through SerialPortUtils.OnFrame.
        /// </summary>
        public void Worker(string comName = "COM1", int inv = 100, bool debug = false, int baud = 115200)
        {
            worker?.Cancel();
            var cts = worker = new CancellationTokenSource();
            Task.Run(async () =>
            {
                var ready = false;
                while (!cts.IsCancellationRequested)
                {
                    if (!ready) ready = await Init(comName, debug, baud);
                    try { await Task.Delay(ready ? inv : 1000, cts.Token); } catch (TaskCanceledException) { }
                }
            });
        }

        /// <summary>
        /// Drops what was received so the next reading is a fresh one.
        /// </summary>
        public Task Reset(int type)
        {
            SerialPortUtils.ClearRecvData();
            last = null;
            OnScaleStatus?.Invoke($"Reset {type}");
            return Task.CompletedTask;
        }

        public void Dispose()
        {
            worker?.Cancel();
            worker = null;
            SerialPortUtils.OnFrame -= OnFrame;
            OnScaleReady?.Invoke(false);
        }
    }
}
