using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// 用于选择两个日期
    /// </summary>
    /// <returns>返回列表 T1,T2,点击按钮产生日期对象</returns>
    public partial class UcTwoDates : UserControl
    {
        public UcTwoDates()
        {
            InitializeComponent();
            ComboBoxExtensions.月份列表(ComboBoxMes);

            ComboBoxMes.SelectedIndexChanged += ComboBoxMes_SelectedIndexChanged;
        }

        public List<DateTime> GetDates()
        {
            // 获取时间
            DateTime T1 = DateTimePickerMonthF.Value.Date;
            // This is the last second of the end day: end day D gives D 23:59:59.
            DateTime T2 = DateTimePickerMonthF_end.Value.Date.AddDays(1).AddSeconds(-1);
            return new List<DateTime>() { T1, T2 };
        }

        public List<DateTime> Apply()
        {
            // 获取时间
            var T1 = DateTimePickerMonthF.Value.Date;
            var T2 = DateTimePickerMonthF_end.Value.Date.AddDays(1).AddSeconds(-1);
            var l = new List<DateTime>() { T1, T2 };
            try
            {
                // Exceptions from the button's handlers are passed on to the caller.
                Btn查询按钮?.PerformClick();
            }
            catch
            {
                throw;
            }

            return l;
        }

        /// <summary>
        /// 重新加载需要进行的操作
        /// </summary>
        /// <param name="btnApply">需要绑定作用的按钮</param>
        /// <param name="Max7Days">是否允许选择时间为7天内</param>
        public void Reload(Button btnApply = null, bool Max7Days = false, bool defaultToday = true, bool default7Days = false)
        {
            // A null button keeps the previously bound one.
            if (btnApply != null) Btn查询按钮 = btnApply;
            ComboBoxMes.Enabled = Max7Days ? false : true;
            DateTimePickerMonthF = DateTimePickerMonthF.DateTimePicker1(Max7Days ? false : true);
            DateTimePickerMonthF_end = DateTimePickerMonthF_end.DateTimePicker1(Max7Days ? false : true);
            if (defaultToday == false)
            {
                // The index is zero-based, so March selects 2. A changed index fires the handler,
                // which fills the pickers and clicks the button bound above.
                ComboBoxMes.SelectedIndex = DateTime.Now.Month - 1;
            }

            // This runs after the month selection, so these values win: seven days ago at 00:00 to
            // today at 23:59:59. Setting the pickers alone starts no query.
            if (default7Days)
            {
                //  设置默认时间
                DateTimePickerMonthF.Value = DateTime.Now.AddDays(-7).Date;
                DateTimePickerMonthF_end.Value = DateTime.Now.Date.AddDays(1).AddSeconds(-1);
            }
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
                MessageBox.Show(ex.Message);
            }
        }
    }

}
