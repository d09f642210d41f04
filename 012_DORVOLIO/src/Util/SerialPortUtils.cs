using System;
using System.Collections.Generic;
using System.IO.Ports;
using System.Text;

namespace DORVOLIO.Util
{
    /// <summary>
    /// The one serial port of the scale: bytes received pile up in Buffer, and every received text
    /// line is also handed to OnFrame.
    /// </summary>
    public static class SerialPortUtils
    {
        private static SerialPort port;
        private static readonly StringBuilder line = new StringBuilder();
        private static readonly object sync = new object();

        /// <summary>
        /// Bytes received since the last ClearRecvData.
        /// </summary>
        public static List<byte> Buffer { get; } = new List<byte>();

        /// <summary>
        /// Raised with each text line received (without its CR/LF).
        /// </summary>
        public static event Action<string> OnFrame;

        /// <summary>
        /// Opens the port (or keeps it open when it already is); null when it can't be opened.
        /// </summary>
        public static SerialPort OpenClosePort(string comName, int baud, bool debug = false)
        {
            try
            {
                if (port != null && port.IsOpen && port.PortName == comName) return port;
                OpenClosePort(comName);
                port = new SerialPort(comName, baud, Parity.None, 8, StopBits.One);
                port.DataReceived += DataReceived;
                port.Open();
                if (debug) HWLog.Log($"{comName} {baud} open");
                return port;
            }
            catch (Exception ex)
            {
                HWLog.Log($"{comName}: {ex.Message}");
                port = null;
                return null;
            }
        }

        /// <summary>
        /// Closes the port.
        /// </summary>
        public static void OpenClosePort(string comName)
        {
            var p = port;
            port = null;
            if (p == null) return;
            p.DataReceived -= DataReceived;
            try { if (p.IsOpen) p.Close(); } catch (Exception ex) { HWLog.Log($"{comName}: {ex.Message}"); }
            p.Dispose();
        }

        public static void SendData(byte[] data)
        {
            port?.Write(data, 0, data.Length);
        }

        public static void ClearRecvData()
        {
            lock (sync) Buffer.Clear();
        }

        private static void DataReceived(object sender, SerialDataReceivedEventArgs e)
        {
            var p = (SerialPort)sender;
            var data = new byte[p.BytesToRead];
            var n = p.Read(data, 0, data.Length);
            Receive(data, n);
        }

        /// <summary>
        /// Adds received bytes to Buffer and raises OnFrame for each line they complete.
        /// </summary>
        internal static void Receive(byte[] data, int count)
        {
            var frames = new List<string>();
            lock (sync)
            {
                for (int i = 0; i < count; i++)
                {
                    Buffer.Add(data[i]);
                    var c = (char)data[i];
                    if (c == '\r' || c == '\n')
                    {
                        if (line.Length > 0) frames.Add(line.ToString());
                        line.Clear();
                    }
                    else line.Append(c);
                }
            }
            foreach (var f in frames) OnFrame?.Invoke(f);
        }
    }
}
