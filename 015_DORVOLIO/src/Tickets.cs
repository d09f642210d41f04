using System;

namespace DORVOLIO
{
    /// <summary>
    /// Helpers for Ticket
    /// </summary>
    public class Tickets
    {
        /// <summary>
        /// Escape character that starts printer control sequences in receipts.
        /// </summary>
        public readonly string ESC = Chr(27);

        public static string Chr(int AsciiCode) => Convert.ToChar(AsciiCode).ToString();
    }
}
