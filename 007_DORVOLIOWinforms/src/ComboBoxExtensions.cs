/*
 * Fills a month combo box with culture-specific entries followed by recent years, then maps a
 * selection in that list onto a start and an end DateTimePicker through DateTimePickerExtensions.
 * 月份列表 must run first, because ComboBox选择 reads meaning from the SelectedIndex positions and item
 * text that the list supplies.
 */
using System;
using System.Threading;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class ComboBoxExtensions
    {
        public static void 月份列表(this ComboBox ComboBoxMes)
        {
            // Clearing first lets repeated calls rebuild the list instead of appending to it.
            ComboBoxMes.Items.Clear();
            // The match is on the exact culture name, so a name such as es-MX or en-GB is not
            // listed and falls to the default array.
            switch (Thread.CurrentThread.CurrentUICulture.Name)
            {
                case "es":
                case "es-ES":
                    ComboBoxMes.Items.AddRange(DateTimes.月份ES);
                    break;
                case "en":
                case "en-US":
                    ComboBoxMes.Items.AddRange(DateTimes.月份EN);
                    break;
                case "ca":
                    ComboBoxMes.Items.AddRange(DateTimes.月份CA);
                    break;
                case "it":
                    ComboBoxMes.Items.AddRange(DateTimes.月份IT);
                    break;
                default:
                    ComboBoxMes.Items.AddRange(DateTimes.月份CN);
                    break;
            }
            // Appends four years as ints: if the current year is Y, the items are Y-3, Y-2, Y-1
            // and Y.
            for (int i = -3; i <= 0; i++)
            {
                ComboBoxMes.Items.Add(DateTime.Now.Year + i);
            }
        }

        public static void ComboBox选择(this ComboBox ComboBoxMes, DateTimePicker DateTimePickerMonthF, DateTimePicker DateTimePickerMonthF_end)
        {
            // Indexes 0 to 11 pass month index+1 with a null year. Index 12 uses the start
            // picker's MinDate and MaxDate, and 13 spans January to December of this year. Any
            // later item is parsed as a year. Unparsable text or no selection (-1) leaves both
            // pickers unchanged.
            int index = ComboBoxMes.SelectedIndex;
            int year;
            if (index >= 0 && index <= 11)
            {
                DateTimePickerExtensions.FirstDayMin(DateTimePickerMonthF, ComboBoxMes.SelectedIndex + 1, null);
                DateTimePickerExtensions.LastDayMax(DateTimePickerMonthF_end, ComboBoxMes.SelectedIndex + 1, null);
            }
            else if (ComboBoxMes.SelectedIndex == 12)
            {
                DateTimePickerExtensions.FirstDayMin(DateTimePickerMonthF, DateTimePickerMonthF.MinDate.Month, DateTimePickerMonthF.MinDate.Year);
                DateTimePickerExtensions.LastDayMax(DateTimePickerMonthF_end, DateTimePickerMonthF.MaxDate.Month, DateTimePickerMonthF.MaxDate.Year);
            }
            else if (ComboBoxMes.SelectedIndex == 13)
            {
                DateTimePickerExtensions.FirstDayMin(DateTimePickerMonthF, 1, DateTime.Now.Year);
                DateTimePickerExtensions.LastDayMax(DateTimePickerMonthF_end, 12, DateTime.Now.Year);
            }
            else if (int.TryParse(ComboBoxMes.Text, out year))
            {
                DateTimePickerExtensions.FirstDayMin(DateTimePickerMonthF, 1, year);
                DateTimePickerExtensions.LastDayMax(DateTimePickerMonthF_end, 12, year);
            }
        }
    }
}
