/*
 * Fills a month/year ComboBox and turns its selection into a date range on two DateTimePickers.
 * The month list follows the thread's UI culture, and four year entries follow it. The selection
 * method reads the item index: indexes 0 to 11 are treated as months, 12 and 13 as special ranges,
 * and any other index as a year.
 */
using System;
using System.Windows.Forms;

namespace DORVOLIO
{
    public static class ComboBoxExtensions
    {
        public static void 月份列表(this ComboBox ComboBoxMes)
        {
            ComboBoxMes.Items.Clear();
            // Only exact culture names match, so a name such as "en-GB" falls through to the CN
            // list.
            switch (System.Threading.Thread.CurrentThread.CurrentUICulture.Name)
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
            // Adds the current year minus three through the current year as int items, four
            // entries in all.
            for (int i = -3; i <= (0); i++)
            {
                ComboBoxMes.Items.Add(DateTime.Now.Year + i);
            }
        }

        public static void ComboBox选择(this ComboBox ComboBoxMes,DateTimePicker DateTimePickerMonthF, DateTimePicker DateTimePickerMonthF_end)
        {
            int select = ComboBoxMes.SelectedIndex;
            // Month number is the index plus one; index 0 gives month 1.
            if (select >= 0 && select <= 11)
            {
                DateTimePickerMonthF.FirstDayMin(ComboBoxMes.SelectedIndex + 1);
                DateTimePickerMonthF_end.LastDayMax(ComboBoxMes.SelectedIndex + 1);
            }
            else if (ComboBoxMes.SelectedIndex == 12)
            {
                DateTimePickerMonthF.FirstDayMin(DateTimePickerMonthF.MinDate.Month, DateTimePickerMonthF.MinDate.Year);
                DateTimePickerMonthF_end.LastDayMax(DateTimePickerMonthF.MaxDate.Month, DateTimePickerMonthF.MaxDate.Year);
            }
            else if (ComboBoxMes.SelectedIndex == 13)
            {
                DateTimePickerMonthF.FirstDayMin(1, DateTime.Now.Year);
                DateTimePickerMonthF_end.LastDayMax(12, DateTime.Now.Year);
            }
            else
            {
                // Index -1 (no selection) also lands here; Convert.ToInt32 throws FormatException
                // if Text is not numeric.
                int primerMes = Convert.ToInt32(ComboBoxMes.Text);
                DateTimePickerMonthF.FirstDayMin(1, primerMes);
                DateTimePickerMonthF_end.LastDayMax(12, primerMes);
            }
        }
    }
}
