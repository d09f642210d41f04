using System.Globalization;

namespace CashlogyConnector
{
    public static class StringExtensions
    {
        /// <summary>
        /// Whether the text reads as a number (current culture or invariant), as the amounts typed or read back are.
        /// </summary>
        public static bool IsNumeric(this string s)
        {
            return !string.IsNullOrWhiteSpace(s) &&
                   (decimal.TryParse(s, NumberStyles.Number, CultureInfo.CurrentCulture, out _) ||
                    decimal.TryParse(s, NumberStyles.Number, CultureInfo.InvariantCulture, out _));
        }
    }
}
