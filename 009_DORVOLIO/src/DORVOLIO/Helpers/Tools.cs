using System;
using System.Globalization;
using System.IO;

namespace DORVOLIO
{
    /// <summary>
    /// Value checks, date text and byte helpers of the report and product services.
    /// </summary>
    public static partial class Tools
    {
        public static bool IsDate(string text) => DateTime.TryParse(text, out _);

        public static bool IsNumeric(string text) => double.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, out _);

        /// <summary>
        /// The date as SQL text, yyyy-MM-dd (with the time when withTime).
        /// </summary>
        public static string ConvDate(DateTime date, bool withTime) => date.ToString(withTime ? "yyyy-MM-dd HH:mm:ss" : "yyyy-MM-dd", CultureInfo.InvariantCulture);

        public static byte[] StreamToBytes(Stream stream)
        {
            using (var memory = new MemoryStream())
            {
                if (stream.CanSeek) stream.Position = 0;
                stream.CopyTo(memory);
                return memory.ToArray();
            }
        }

        public static void BytesToFile(byte[] bytes, string path)
        {
            Directory.CreateDirectory(Path.GetDirectoryName(path));
            File.WriteAllBytes(path, bytes);
        }
    }

    /// <summary>
    /// Log of the report and product services.
    /// </summary>
    public static class DebugLog
    {
        public static void Log(string message, string category) => System.Diagnostics.Debug.WriteLine(string.IsNullOrEmpty(category) ? message : $"[{category}] {message}");
    }

    /// <summary>
    /// Values the services read from the program: the sa password is not in the repository and is
    /// set by the program.
    /// </summary>
    public static class StaticValue
    {
        public static string PP2011 { get; set; } = "";
    }

    /// <summary>
    /// The signed-in session: picture server and supplier.
    /// </summary>
    public static class Login
    {
        public static SessionInfo Session { get; set; } = new SessionInfo();

        public class SessionInfo
        {
            public string PhotoServer { get; set; } = "NO";
            public int SupplierID { get; set; }
        }
    }
}
