namespace App.Extensions
{
    /// <summary>
    /// Checks on the text of a data cell.
    /// </summary>
    public static class StringExtensions
    {
        public static bool IsDate(this string text) => DORVOLIO.Tools.IsDate(text);

        public static bool IsNumeric(this string text) => DORVOLIO.Tools.IsNumeric(text);
    }
}
