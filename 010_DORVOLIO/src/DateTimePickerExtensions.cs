/*
 * Moves a date picker to the first or last day of a given month, kept inside its allowed range,
 * and can limit it to the past week; each method returns the picker for chaining.
 */
using System;
using System.Windows.Forms;
using DORVOLIO.Extensions;

namespace DORVOLIO;

public static class DateTimePickerExtensions
{
    public static DateTimePicker FirstDayMin(this DateTimePicker t, int mounth, int? year = null)
    {
        var value = new DateTime(year ?? t.Value.Year, mounth, 1).FirstDay();
        // Clamped both ways: a date at or before MinDate becomes MinDate, and one after MaxDate
        // becomes MaxDate.
        t.Value = value <= t.MinDate ? t.MinDate : value > t.MaxDate ? t.MaxDate : value;
        return t;
    }

    public static DateTimePicker LastDayMax(this DateTimePicker t, int mounth, int? year = null)
    {
        var value = new DateTime(year ?? t.Value.Year, mounth, 1).LastDay();
        // Any out-of-range date, even one before MinDate, falls back to MaxDate.
        t.Value = value >= t.MinDate && value <= t.MaxDate ? value : t.MaxDate;
        return t;
    }

    public static DateTimePicker DateTimePicker1(this DateTimePicker DateTimePickerMonthF, bool ReportMonth)
    {
        if (!ReportMonth)
        {
            // Outside report-month mode, only the last seven days through today can be picked.
            DateTimePickerMonthF.MinDate = DateTime.Now.Date.AddDays(-7);
            DateTimePickerMonthF.MaxDate = DateTime.Now.Date;
        }

        return DateTimePickerMonthF;
    }
}
