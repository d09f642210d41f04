namespace DORVOLIO.Extensions;

public static class NumberExtensions
{
    /// <summary>
    /// A byte count in the largest unit that keeps it at one or more: 1536 gives "1.50 KB".
    /// </summary>
    public static string GetAutoSizeString(this long size, int digits = 2)
    {
        string[] units = { "B", "KB", "MB", "GB", "TB" };
        double value = size;
        var unit = 0;
        while (value >= 1024 && unit < units.Length - 1)
        {
            value /= 1024;
            unit++;
        }

        return unit == 0 ? $"{size} B" : $"{value.ToString("F" + digits)} {units[unit]}";
    }
}
