/*
 * Lets the user pick a month, a start date and time and an end date and time, and merges each date
 * picker with its time picker into one DateTime. GetDates and Apply build the same two-item range;
 * Apply also clicks Btn查询按钮 unless told not to. At Load the current month is selected, which runs
 * ComboBox选择 on the date pickers and then Apply(false). A button set by an earlier Reload is
 * therefore clicked once when the control first loads.
 */
using DORVOLIO.Extensions;
using DORVOLIO.i18n;
using DORVOLIO.Models;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public class UcSelectDatetime : UserControl
    {
        /// <summary>
        /// Set to CheckBoxAllDates by Reload and null until then.
        /// </summary>
        public Control someone;

        public Button Btn查询按钮;

        private DateTimePicker DateTimePickerT1;

        private DateTimePicker DateTimePickerMonthF_end;

        private DateTimePicker DateTimePickerMonthF;

        private Label Label1;

        private Label Label2;

        private DateTimePicker DateTimePickerT2;

        private Label Label3;

        private ComboBox ComboBoxMes;

        public CheckBox CheckBoxAllDates;

        private IContainer components = null;

        public UcSelectDatetime()
        {
            InitializeComponent();
            // This runs before the handler is attached, so any index change it makes does not
            // trigger a click.
            ComboBoxMes.月份列表();
            ComboBoxMes.SelectedIndexChanged += ComboBoxMes_SelectedIndexChanged;
            CheckBoxAllDates.CheckedChanged += CheckBoxAllDates_CheckedChanged;
            Load += UcSelectDatetime_Load;
        }

        public List<DateTime> GetDates()
        {
            // Year, month and day come from the date picker, and hour, minute and second from the
            // time picker; a start day D with T1 at 08:30:00 gives D 08:30:00.
            DateTime dt = new DateTime(DateTimePickerMonthF.Value.Date.Year, DateTimePickerMonthF.Value.Date.Month, DateTimePickerMonthF.Value.Date.Day, DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second);
            DateTime dt2 = new DateTime(DateTimePickerMonthF_end.Value.Date.Year, DateTimePickerMonthF_end.Value.Date.Month, DateTimePickerMonthF_end.Value.Date.Day, DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second);
            return new List<DateTime> { dt, dt2 };
        }

        /// <summary>
        /// The default false clicks the search button, which is the opposite of UcSelectDate.
        /// Passing true only returns the range. Errors from the click are passed on to the caller.
        /// </summary>
        public List<DateTime> Apply(bool LunchFormTopLevelControl = false)
        {
            DateTime dt = new DateTime(DateTimePickerMonthF.Value.Date.Year, DateTimePickerMonthF.Value.Date.Month, DateTimePickerMonthF.Value.Date.Day, DateTimePickerT1.Value.Hour, DateTimePickerT1.Value.Minute, DateTimePickerT1.Value.Second);
            DateTime dt2 = new DateTime(DateTimePickerMonthF_end.Value.Date.Year, DateTimePickerMonthF_end.Value.Date.Month, DateTimePickerMonthF_end.Value.Date.Day, DateTimePickerT2.Value.Hour, DateTimePickerT2.Value.Minute, DateTimePickerT2.Value.Second);
            List<DateTime> DateList = new List<DateTime> { dt, dt2 };
            try
            {
                if (!LunchFormTopLevelControl) Btn查询按钮?.PerformClick();
                return DateList;
            }
            catch
            {
                throw;
            }
        }

        public void Reload(Button btnApply, bool Max7Days = false)
        {
            // A null argument keeps the button set before, unlike UcSelectDate, which falls back
            // to its own search button.
            if (btnApply != null) Btn查询按钮 = btnApply;
            ComboBoxMes.Enabled = !Max7Days;
            DateTimePickerMonthF = DateTimePickerExtensions.DateTimePicker1(DateTimePickerMonthF, !Max7Days);
            DateTimePickerMonthF_end = DateTimePickerExtensions.DateTimePicker1(DateTimePickerMonthF_end, !Max7Days);
            someone = CheckBoxAllDates;
        }

        private void ComboBoxMes_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                ComboBoxMes.ComboBox选择(DateTimePickerMonthF, DateTimePickerMonthF_end);
                // Passing false clicks Btn查询按钮 when it is set, and an error from that click is
                // shown in a message box.
                Apply(false);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void CheckBoxAllDates_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBoxAllDates.Checked)
            {
                DateTimePickerMonthF.Value = DateTimePickerMonthF.MinDate;
                DateTimePickerMonthF_end.Value = DateTimePickerMonthF_end.MaxDate;
                // Unchecking the box resets none of these values.
                DateTimePickerT1.FirstDayMin();
                DateTimePickerT2.LastDayMax();
            }
        }

        private void UcSelectDatetime_Load(object sender, EventArgs e)
        {
            // The index is the month minus one, so October selects index 9; setting it raises
            // ComboBoxMes_SelectedIndexChanged.
            ComboBoxMes.SelectedIndex = DateTime.Now.Month - 1;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// GetDates reads only the time of day from the two time pickers' initial values, so a
        /// fresh range starts at 00:00:00 on the start day and ends at 23:59:59 on the end day.
        /// </summary>
        private void InitializeComponent()
        {
            this.DateTimePickerT1 = new System.Windows.Forms.DateTimePicker();
            this.DateTimePickerMonthF_end = new System.Windows.Forms.DateTimePicker();
            this.DateTimePickerMonthF = new System.Windows.Forms.DateTimePicker();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.DateTimePickerT2 = new System.Windows.Forms.DateTimePicker();
            this.Label3 = new System.Windows.Forms.Label();
            this.ComboBoxMes = new System.Windows.Forms.ComboBox();
            this.CheckBoxAllDates = new System.Windows.Forms.CheckBox();
            this.SuspendLayout();
            // 
            // DateTimePickerT1
            // 
            this.DateTimePickerT1.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.DateTimePickerT1.Location = new System.Drawing.Point(287, 5);
            this.DateTimePickerT1.Name = "DateTimePickerT1";
            this.DateTimePickerT1.Size = new System.Drawing.Size(70, 21);
            this.DateTimePickerT1.TabIndex = 58;
            this.DateTimePickerT1.Value = new System.DateTime(2011, 10, 6, 0, 0, 0, 0);
            // 
            // DateTimePickerMonthF_end
            // 
            this.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF_end.Location = new System.Drawing.Point(426, 5);
            this.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end";
            this.DateTimePickerMonthF_end.Size = new System.Drawing.Size(98, 21);
            this.DateTimePickerMonthF_end.TabIndex = 51;
            // 
            // DateTimePickerMonthF
            // 
            this.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF.Location = new System.Drawing.Point(181, 5);
            this.DateTimePickerMonthF.Name = "DateTimePickerMonthF";
            this.DateTimePickerMonthF.Size = new System.Drawing.Size(98, 21);
            this.DateTimePickerMonthF.TabIndex = 49;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(120, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(53, 12);
            this.Label1.TabIndex = 56;
            this.Label1.Text = "开始时间";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(365, 9);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(53, 12);
            this.Label2.TabIndex = 57;
            this.Label2.Text = "结束时间";
            // 
            // DateTimePickerT2
            // 
            this.DateTimePickerT2.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.DateTimePickerT2.Location = new System.Drawing.Point(532, 5);
            this.DateTimePickerT2.Name = "DateTimePickerT2";
            this.DateTimePickerT2.Size = new System.Drawing.Size(70, 21);
            this.DateTimePickerT2.TabIndex = 59;
            this.DateTimePickerT2.Value = new System.DateTime(2011, 10, 6, 23, 59, 59, 0);
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label3.Location = new System.Drawing.Point(11, 9);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(29, 12);
            this.Label3.TabIndex = 79;
            this.Label3.Text = "月份";
            // 
            // ComboBoxMes
            // 
            this.ComboBoxMes.DropDownWidth = 120;
            this.ComboBoxMes.FormattingEnabled = true;
            this.ComboBoxMes.Location = new System.Drawing.Point(48, 5);
            this.ComboBoxMes.Name = "ComboBoxMes";
            this.ComboBoxMes.Size = new System.Drawing.Size(64, 20);
            this.ComboBoxMes.TabIndex = 78;
            // 
            // CheckBoxAllDates
            // 
            this.CheckBoxAllDates.FlatStyle = System.Windows.Forms.FlatStyle.System;
            this.CheckBoxAllDates.Location = new System.Drawing.Point(610, 7);
            this.CheckBoxAllDates.Name = "CheckBoxAllDates";
            this.CheckBoxAllDates.Size = new System.Drawing.Size(115, 17);
            this.CheckBoxAllDates.TabIndex = 75;
            this.CheckBoxAllDates.Text = "全部时间段";
            this.CheckBoxAllDates.UseVisualStyleBackColor = true;
            // 
            // UcSelectDatetime
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BorderStyle = BorderStyle.FixedSingle;
            this.Controls.Add(this.DateTimePickerT1);
            this.Controls.Add(this.DateTimePickerMonthF_end);
            this.Controls.Add(this.DateTimePickerMonthF);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.ComboBoxMes);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.CheckBoxAllDates);
            this.Controls.Add(this.DateTimePickerT2);
            this.Name = "UcSelectDatetime";
            this.Size = new System.Drawing.Size(728, 30);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
