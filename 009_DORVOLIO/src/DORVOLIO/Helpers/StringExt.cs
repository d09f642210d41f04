namespace DORVOLIO
{
    /// <summary>
    /// Tests on text that the ticket printing (打印处理) calls by this name.
    /// </summary>
    public static class StringExt
    {
        /// <summary>True when the text reads as a number (Tools.IsNumeric).</summary>
        public static bool IsNumeric(string text) => Tools.IsNumeric(text);
    }
}
