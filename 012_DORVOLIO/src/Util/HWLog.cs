using System;

namespace DORVOLIO.Util
{
    /// <summary>
    /// Log of the hardware services (scale, serial port): one line on the console.
    /// </summary>
    public static class HWLog
    {
        /// <summary>
        /// Writes the message, with the time in front unless withTime is false.
        /// </summary>
        public static void Log(string message, bool withTime = true)
        {
            Console.WriteLine(withTime ? $"{DateTime.Now:HH:mm:ss.fff} {message}" : message);
        }
    }
}
