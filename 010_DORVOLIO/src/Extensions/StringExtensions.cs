using System;
using System.Text.RegularExpressions;

namespace DORVOLIO;

public static class StringExtensions
{
    /// <summary>
    /// A whole number or a decimal, with an optional sign: "12", "-3", "4.5".
    /// </summary>
    public static bool IsNum(this string s)
    {
        return !string.IsNullOrWhiteSpace(s) && Regex.IsMatch(s.Trim(), @"^[-+]?\d+([.,]\d+)?$");
    }

    /// <summary>
    /// Adds a line to the text: on a new line when newLine is set and the text is not empty.
    /// </summary>
    public static string AddNewLineText(this string s, string text, bool newLine = true)
    {
        if (string.IsNullOrEmpty(s)) return text;
        return newLine ? s + Environment.NewLine + text : s + text;
    }

    /// <summary>
    /// Contains that takes a comparison and is false, not an error, when either side is null.
    /// </summary>
    public static bool ContainsPlus(this string s, string value, StringComparison comparison = StringComparison.Ordinal)
    {
        return s != null && value != null && s.IndexOf(value, comparison) >= 0;
    }

    /// <summary>
    /// Drops the given ending, once, when the text ends with it.
    /// </summary>
    public static string TrimEnd(this string s, string suffix)
    {
        if (s == null || string.IsNullOrEmpty(suffix) || !s.EndsWith(suffix)) return s;
        return s.Substring(0, s.Length - suffix.Length);
    }
}
