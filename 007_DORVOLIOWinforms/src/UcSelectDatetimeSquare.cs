using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// 按钮点击调用 GetDates() 即可返回所选日期
    /// </summary>
    public partial class UcSelectDatetimeSquare : UserControl
    {
        /// <summary>
        /// Set by Reload to the all-dates checkbox; stays null until Reload runs.
        /// </summary>
        public Control someone;
        public UcSelectDatetimeSquare()
        {
            InitializeComponent();
            ComboBoxExtensions.月份列表(ComboBoxMes);

            // Handlers are attached after the month list is filled, so filling it cannot start a
            // query.
            ComboBoxMes.SelectedIndexChanged += ComboBoxMes_SelectedIndexChanged;
            CheckBoxAllDates.CheckedChanged += CheckBoxAllDates_CheckedChanged;
        }

        /// <summary>
        /// Each date picker supplies the day and its time picker supplies the clock time, to the
        /// second. For day D and 08:30:15, T1 is D 08:30:15. A start later than the end is returned
        /// unchanged.
        /// </summary>
        public List<DateTime> GetDates()
        {
            DateTime T1 = new(DateTimePickerMonthF.Value.Date.Year, DateTimePickerMonthF.Value.Date.Month, DateTimePickerMonthF.Value.Date.Day,
                                              DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second);
            DateTime T2 = new(DateTimePickerMonthF_end.Value.Date.Year, DateTimePickerMonthF_end.Value.Date.Month, DateTimePickerMonthF_end.Value.Date.Day,
                                              DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second);
            return new List<DateTime>() { T1, T2 };

        }

        public List<DateTime> Apply(bool LunchFormTopLevelControl = false)
        {
            //获取时间
            DateTime T1 = new(DateTimePickerMonthF.Value.Date.Year, DateTimePickerMonthF.Value.Date.Month, DateTimePickerMonthF.Value.Date.Day,
                                              DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second);
            DateTime T2 = new(DateTimePickerMonthF_end.Value.Date.Year, DateTimePickerMonthF_end.Value.Date.Month, DateTimePickerMonthF_end.Value.Date.Day,
                                              DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second);
            var l = new List<DateTime>() { T1, T2 };
            try
            {
                // When true, the period is returned without clicking the query button.
                if (LunchFormTopLevelControl) return l;
                // Exceptions from the button's handlers are passed on to the caller.
                Btn查询按钮?.PerformClick();
            }
            catch
            {
                throw;
            }

            return l;
        }

        public void Reload(Button btnApply, bool Max7Days = false)
        {
            // A null button keeps the previously bound one.
            if (btnApply != null) Btn查询按钮 = btnApply;
            ComboBoxMes.Enabled = !Max7Days;
            // The field is replaced with the picker DateTimePicker1 returns, so later reads use
            // that instance.
            DateTimePickerMonthF = DateTimePickerMonthF.DateTimePicker1(!Max7Days);
            DateTimePickerMonthF_end = DateTimePickerMonthF_end.DateTimePicker1(!Max7Days);
            someone = CheckBoxAllDates;
        }

        private void ComboBoxMes_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                ComboBoxMes.ComboBox选择(DateTimePickerMonthF, DateTimePickerMonthF_end);
                Apply();
            }
            catch (Exception ex)
            {
                // Errors from filling the pickers or from the query are shown here rather than
                // escaping the event.
                MessageBox.Show(ex.Message);
            }
        }

        private void CheckBoxAllDates_CheckedChanged(object sender, EventArgs e)
        {
            // Unchecking does not restore the earlier values. The widest range stays in place.
            if (CheckBoxAllDates.Checked)
            {
                DateTimePickerMonthF.Value = DateTimePickerMonthF.MinDate;
                DateTimePickerMonthF_end.Value = DateTimePickerMonthF_end.MaxDate;
                // Only the time of day is read later, so the date part has no effect.
                DateTimePickerT1.Value = new DateTime(2000, 1, 1, 0, 0, 0);
                DateTimePickerT2.Value = new DateTime(2000, 1, 1, 23, 59, 59);
            }
        }
    }

}
