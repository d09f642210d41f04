using System;

namespace DORVOLIO.Extensions;

public static class DateTimeExtensions
{
    /// <summary>
    /// The first day of the date's month, at midnight.
    /// </summary>
    public static DateTime FirstDay(this DateTime d) => new DateTime(d.Year, d.Month, 1);

    /// <summary>
    /// The last moment of the date's month (23:59:59).
    /// </summary>
    public static DateTime LastDay(this DateTime d) => d.FirstDay().AddMonths(1).AddSeconds(-1);
}
