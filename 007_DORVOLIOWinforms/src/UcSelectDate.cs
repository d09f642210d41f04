/*
 * Shows a month picker, start and end date pickers and an all-dates check box in one flowing row,
 * and turns the two pickers into a whole-day range. Reload must run first: it sets the button that
 * Apply clicks and may replace both picker fields with what DateTimePicker1 returns. Changing the
 * month runs ComboBox选择 on the pickers and then Apply(true), which returns the range without
 * clicking.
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
    public class UcSelectDate : UserControl
    {
        /// <summary>
        /// Snapshot of DateCheckBox1.Checked taken at Load; the next two caches keep DateCheckBox2
        /// and CheckBox3 the same way.
        /// </summary>
        public bool CheckBox1Cache;

        public bool CheckBox2Cache;

        public bool CheckBox3Cache;

        /// <summary>
        /// Set to CheckBoxAllDates by Reload and stays null until then.
        /// </summary>
        public Control ChkBox全部时间范围;

        /// <summary>
        /// The button that Apply clicks; Reload fills it and falls back to DatebtnSearch when no
        /// button is passed.
        /// </summary>
        public Button Btn查询按钮;

        public object 查询条件;

        public DateTimePicker DateTimePickerMonthF_end;

        public DateTimePicker DateTimePickerMonthF;

        public ComboBox DateComboBoxMes;

        internal Label Label3;

        public CheckBox CheckBoxAllDates;

        public Button DatebtnExportExcel;

        public Button DatebtnSearch;

        public ComboBox DateComboBox1;

        public CheckBox DateCheckBox1;

        public ComboBox DateComboBox2;

        internal FlowLayoutPanel FlowLayoutPanel1;

        public Button btnApply;

        public CheckBox DateCheckBox2;

        public CheckBox CheckBox3;

        public RoundButton DateBarbtnCus1;

        public RoundButton DateBarbtnCus2;

        public RoundButton DateBarbtnCus3;

        public RoundButton DateBarbtnCus4;

        public Label StatusLabel;

        public string ComboBox1Text = null;

        private IContainer components = null;

        public UcSelectDate()
        {
            InitializeComponent();
            DateComboBoxMes.SelectedIndexChanged += DateComboBoxMes_SelectedIndexChanged;
            CheckBoxAllDates.CheckedChanged += CheckBoxAllDates_CheckedChanged;
            Load += UcSelectDate_Load;
            if (DateComboBoxMes != null)
            {
                DateComboBoxMes.月份列表();
            }
            // Clears the designer placeholder text so the label starts empty.
            StatusLabel.Text = string.Empty;
        }

        private void UcSelectDate_Load(object sender, EventArgs e)
        {
            CheckBox1Cache = DateCheckBox1.Checked;
            CheckBox2Cache = DateCheckBox2.Checked;
            CheckBox3Cache = CheckBox3.Checked;
        }

        public void Today()
        {
            DateTimePickerMonthF.Value = DateTime.Now.Date;
            // The end is the last second of today, 23:59:59, so anything stamped today falls
            // inside the range.
            DateTimePickerMonthF_end.Value = DateTime.Now.Date.AddDays(1.0).AddSeconds(-1.0);
        }

        public List<DateTime> Apply(bool LunchFormTopLevelControl = true)
        {
            DateTime dateTime = DateTimePickerMonthF.Value.Date;
            // Both ends drop the picked time: the start becomes midnight, and an end day D becomes
            // D 23:59:59 by adding one day and taking back one second.
            DateTime item = DateTimePickerMonthF_end.Value.Date.AddDays(1.0).AddSeconds(-1.0);
            List<DateTime> list = new List<DateTime> { dateTime, item };
            try
            {
                // With true, the default, the range is returned at once and nothing is clicked; an
                // exception from the click is caught and the range is still returned.
                if (LunchFormTopLevelControl)
                {
                    return list;
                }
                if (Btn查询按钮 != null)
                {
                    Btn查询按钮.PerformClick();
                }
            }
            catch (Exception)
            {
            }
            return list;
        }

        public void Reload(Button btnApply = null, bool Max7Days = false, bool defaultToday = true, bool default7Days = false)
        {
            Btn查询按钮 = btnApply ?? DatebtnSearch;
            DateComboBoxMes.Enabled = !Max7Days;
            DateTimePickerMonthF = DateTimePickerExtensions.DateTimePicker1(DateTimePickerMonthF, !Max7Days);
            DateTimePickerMonthF_end = DateTimePickerExtensions.DateTimePicker1(DateTimePickerMonthF_end, !Max7Days);
            if (!defaultToday)
            {
                // The index is the month minus one, so March selects index 2; setting it raises
                // DateComboBoxMes_SelectedIndexChanged, which recomputes the pickers.
                DateComboBoxMes.SelectedIndex = DateTime.Now.Month - 1;
            }
            if (default7Days)
            {
                // The range runs from midnight seven days back to the end of today, which spans
                // eight calendar days.
                DateTimePickerMonthF.Value = DateTime.Now.AddDays(-7.0).Date;
                DateTimePickerMonthF_end.Value = DateTime.Now.Date.AddDays(1.0).AddSeconds(-1.0);
            }
            ChkBox全部时间范围 = CheckBoxAllDates;
        }

        private void DateComboBoxMes_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                DateComboBoxMes.ComboBox选择(DateTimePickerMonthF, DateTimePickerMonthF_end);
                // Passing true only reads the range, so nothing is clicked and the result is
                // discarded.
                Apply(true);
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
                // Unchecking the box leaves these minimum and maximum values in place.
                DateTimePickerMonthF.Value = DateTimePickerMonthF.MinDate;
                DateTimePickerMonthF_end.Value = DateTimePickerMonthF_end.MaxDate;
            }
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
        /// FlowLayoutPanel1 places its controls in the order they are added, so the Location values
        /// set here do not decide where they appear.
        /// </summary>
        private void InitializeComponent()
        {
            this.DateTimePickerMonthF_end = new System.Windows.Forms.DateTimePicker();
            this.DateTimePickerMonthF = new System.Windows.Forms.DateTimePicker();
            this.DateComboBoxMes = new System.Windows.Forms.ComboBox();
            this.CheckBoxAllDates = new System.Windows.Forms.CheckBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.DatebtnExportExcel = new System.Windows.Forms.Button();
            this.DatebtnSearch = new System.Windows.Forms.Button();
            this.DateComboBox1 = new System.Windows.Forms.ComboBox();
            this.DateCheckBox1 = new System.Windows.Forms.CheckBox();
            this.FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            this.DateBarbtnCus1 = new RoundButton();
            this.DateBarbtnCus2 = new RoundButton();
            this.DateBarbtnCus3 = new RoundButton();
            this.DateBarbtnCus4 = new RoundButton();
            this.DateComboBox2 = new System.Windows.Forms.ComboBox();
            this.DateCheckBox2 = new System.Windows.Forms.CheckBox();
            this.CheckBox3 = new System.Windows.Forms.CheckBox();
            this.btnApply = new System.Windows.Forms.Button();
            this.StatusLabel = new System.Windows.Forms.Label();
            this.FlowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // DateTimePickerMonthF_end
            // 
            this.DateTimePickerMonthF_end.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF_end.Location = new System.Drawing.Point(231, 4);
            this.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end";
            this.DateTimePickerMonthF_end.Size = new System.Drawing.Size(98, 21);
            this.DateTimePickerMonthF_end.TabIndex = 51;
            // 
            // DateTimePickerMonthF
            // 
            this.DateTimePickerMonthF.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF.Location = new System.Drawing.Point(127, 4);
            this.DateTimePickerMonthF.Name = "DateTimePickerMonthF";
            this.DateTimePickerMonthF.Size = new System.Drawing.Size(98, 21);
            this.DateTimePickerMonthF.TabIndex = 49;
            // 
            // DateComboBoxMes
            // 
            this.DateComboBoxMes.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateComboBoxMes.DropDownWidth = 120;
            this.DateComboBoxMes.FormattingEnabled = true;
            this.DateComboBoxMes.Location = new System.Drawing.Point(57, 5);
            this.DateComboBoxMes.Name = "DateComboBoxMes";
            this.DateComboBoxMes.Size = new System.Drawing.Size(64, 20);
            this.DateComboBoxMes.TabIndex = 78;
            // 
            // CheckBoxAllDates
            // 
            this.CheckBoxAllDates.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.CheckBoxAllDates.FlatStyle = System.Windows.Forms.FlatStyle.System;
            this.CheckBoxAllDates.Location = new System.Drawing.Point(335, 5);
            this.CheckBoxAllDates.Name = "CheckBoxAllDates";
            this.CheckBoxAllDates.Size = new System.Drawing.Size(90, 20);
            this.CheckBoxAllDates.TabIndex = 75;
            this.CheckBoxAllDates.Text = "全部时间段";
            this.CheckBoxAllDates.UseVisualStyleBackColor = true;
            // 
            // Label3
            // 
            this.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label3.Location = new System.Drawing.Point(3, 5);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(48, 20);
            this.Label3.TabIndex = 79;
            this.Label3.Text = "月份";
            this.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // DatebtnExportExcel
            // 
            this.DatebtnExportExcel.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DatebtnExportExcel.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.DatebtnExportExcel.Location = new System.Drawing.Point(812, 0);
            this.DatebtnExportExcel.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.DatebtnExportExcel.Name = "DatebtnExportExcel";
            this.DatebtnExportExcel.Size = new System.Drawing.Size(82, 30);
            this.DatebtnExportExcel.TabIndex = 231;
            this.DatebtnExportExcel.Text = "Excel";
            this.DatebtnExportExcel.UseVisualStyleBackColor = true;
            // 
            // DatebtnSearch
            // 
            this.DatebtnSearch.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DatebtnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.DatebtnSearch.Location = new System.Drawing.Point(460, 0);
            this.DatebtnSearch.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.DatebtnSearch.Name = "DatebtnSearch";
            this.DatebtnSearch.Size = new System.Drawing.Size(82, 30);
            this.DatebtnSearch.TabIndex = 230;
            this.DatebtnSearch.Text = "查询";
            this.DatebtnSearch.UseVisualStyleBackColor = true;
            // 
            // DateComboBox1
            // 
            this.DateComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateComboBox1.FormattingEnabled = true;
            this.DateComboBox1.Location = new System.Drawing.Point(988, 5);
            this.DateComboBox1.Name = "DateComboBox1";
            this.DateComboBox1.Size = new System.Drawing.Size(82, 20);
            this.DateComboBox1.TabIndex = 232;
            this.DateComboBox1.Visible = false;
            // 
            // DateCheckBox1
            // 
            this.DateCheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateCheckBox1.AutoSize = true;
            this.DateCheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System;
            this.DateCheckBox1.Location = new System.Drawing.Point(1164, 8);
            this.DateCheckBox1.Name = "DateCheckBox1";
            this.DateCheckBox1.Size = new System.Drawing.Size(25, 13);
            this.DateCheckBox1.TabIndex = 233;
            this.DateCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.DateCheckBox1.UseVisualStyleBackColor = true;
            this.DateCheckBox1.Visible = false;
            // 
            // DateComboBox2
            // 
            this.DateComboBox2.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateComboBox2.FormattingEnabled = true;
            this.DateComboBox2.Location = new System.Drawing.Point(1076, 5);
            this.DateComboBox2.Name = "DateComboBox2";
            this.DateComboBox2.Size = new System.Drawing.Size(82, 20);
            this.DateComboBox2.TabIndex = 234;
            this.DateComboBox2.Visible = false;
            // 
            // FlowLayoutPanel1
            // 
            this.FlowLayoutPanel1.Controls.Add(this.Label3);
            this.FlowLayoutPanel1.Controls.Add(this.DateComboBoxMes);
            this.FlowLayoutPanel1.Controls.Add(this.DateTimePickerMonthF);
            this.FlowLayoutPanel1.Controls.Add(this.DateTimePickerMonthF_end);
            this.FlowLayoutPanel1.Controls.Add(this.CheckBoxAllDates);
            this.FlowLayoutPanel1.Controls.Add(this.StatusLabel);
            this.FlowLayoutPanel1.Controls.Add(this.DatebtnSearch);
            this.FlowLayoutPanel1.Controls.Add(this.DateBarbtnCus1);
            this.FlowLayoutPanel1.Controls.Add(this.DateBarbtnCus2);
            this.FlowLayoutPanel1.Controls.Add(this.DateBarbtnCus3);
            this.FlowLayoutPanel1.Controls.Add(this.DatebtnExportExcel);
            this.FlowLayoutPanel1.Controls.Add(this.DateBarbtnCus4);
            this.FlowLayoutPanel1.Controls.Add(this.DateComboBox1);
            this.FlowLayoutPanel1.Controls.Add(this.DateComboBox2);
            this.FlowLayoutPanel1.Controls.Add(this.DateCheckBox1);
            this.FlowLayoutPanel1.Controls.Add(this.DateCheckBox2);
            this.FlowLayoutPanel1.Controls.Add(this.CheckBox3);
            this.FlowLayoutPanel1.Controls.Add(this.btnApply);
            this.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.FlowLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            this.FlowLayoutPanel1.Margin = new System.Windows.Forms.Padding(0);
            this.FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            this.FlowLayoutPanel1.Size = new System.Drawing.Size(1396, 30);
            this.FlowLayoutPanel1.TabIndex = 235;
            // 
            // DateBarbtnCus1
            // 
            this.DateBarbtnCus1.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateBarbtnCus1.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.DateBarbtnCus1.Location = new System.Drawing.Point(548, 0);
            this.DateBarbtnCus1.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.DateBarbtnCus1.Name = "DateBarbtnCus1";
            this.DateBarbtnCus1.Size = new System.Drawing.Size(82, 30);
            this.DateBarbtnCus1.TabIndex = 238;
            this.DateBarbtnCus1.Text = "选择客户";
            this.DateBarbtnCus1.UseVisualStyleBackColor = true;
            this.DateBarbtnCus1.Visible = false;
            // 
            // DateBarbtnCus2
            // 
            this.DateBarbtnCus2.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateBarbtnCus2.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.DateBarbtnCus2.Location = new System.Drawing.Point(636, 0);
            this.DateBarbtnCus2.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.DateBarbtnCus2.Name = "DateBarbtnCus2";
            this.DateBarbtnCus2.Size = new System.Drawing.Size(82, 30);
            this.DateBarbtnCus2.TabIndex = 239;
            this.DateBarbtnCus2.Text = "打印";
            this.DateBarbtnCus2.UseVisualStyleBackColor = true;
            this.DateBarbtnCus2.Visible = false;
            // 
            // DateBarbtnCus3
            // 
            this.DateBarbtnCus3.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateBarbtnCus3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.DateBarbtnCus3.Location = new System.Drawing.Point(724, 0);
            this.DateBarbtnCus3.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.DateBarbtnCus3.Name = "DateBarbtnCus3";
            this.DateBarbtnCus3.Size = new System.Drawing.Size(82, 30);
            this.DateBarbtnCus3.TabIndex = 240;
            this.DateBarbtnCus3.Text = "打开单据";
            this.DateBarbtnCus3.UseVisualStyleBackColor = true;
            this.DateBarbtnCus3.Visible = false;
            // 
            // DateBarbtnCus4
            // 
            this.DateBarbtnCus4.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateBarbtnCus4.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.DateBarbtnCus4.Location = new System.Drawing.Point(900, 0);
            this.DateBarbtnCus4.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.DateBarbtnCus4.Name = "DateBarbtnCus4";
            this.DateBarbtnCus4.Size = new System.Drawing.Size(82, 30);
            this.DateBarbtnCus4.TabIndex = 241;
            this.DateBarbtnCus4.Text = "复制";
            this.DateBarbtnCus4.UseVisualStyleBackColor = true;
            this.DateBarbtnCus4.Visible = false;
            // 
            // DateCheckBox2
            // 
            this.DateCheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.DateCheckBox2.AutoSize = true;
            this.DateCheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System;
            this.DateCheckBox2.Location = new System.Drawing.Point(1195, 8);
            this.DateCheckBox2.Name = "DateCheckBox2";
            this.DateCheckBox2.Size = new System.Drawing.Size(25, 13);
            this.DateCheckBox2.TabIndex = 236;
            this.DateCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.DateCheckBox2.UseVisualStyleBackColor = true;
            this.DateCheckBox2.Visible = false;
            // 
            // CheckBox3
            // 
            this.CheckBox3.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.CheckBox3.AutoSize = true;
            this.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System;
            this.CheckBox3.Location = new System.Drawing.Point(1226, 8);
            this.CheckBox3.Name = "CheckBox3";
            this.CheckBox3.Size = new System.Drawing.Size(25, 13);
            this.CheckBox3.TabIndex = 237;
            this.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.CheckBox3.UseVisualStyleBackColor = true;
            this.CheckBox3.Visible = false;
            // 
            // btnApply
            // 
            this.btnApply.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.btnApply.Location = new System.Drawing.Point(1257, 0);
            this.btnApply.Margin = new System.Windows.Forms.Padding(3, 0, 3, 0);
            this.btnApply.Name = "btnApply";
            this.btnApply.Size = new System.Drawing.Size(82, 30);
            this.btnApply.TabIndex = 235;
            this.btnApply.Text = "应用";
            this.btnApply.UseVisualStyleBackColor = true;
            this.btnApply.Visible = false;
            // 
            // StatusLabel
            // 
            this.StatusLabel.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.StatusLabel.AutoSize = true;
            this.StatusLabel.Location = new System.Drawing.Point(431, 9);
            this.StatusLabel.Name = "StatusLabel";
            this.StatusLabel.Size = new System.Drawing.Size(23, 12);
            this.StatusLabel.TabIndex = 242;
            this.StatusLabel.Text = "***";
            // 
            // UcSelectDate
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BorderStyle = BorderStyle.FixedSingle;
            this.Controls.Add(this.FlowLayoutPanel1);
            this.Name = "UcSelectDate";
            this.Size = new System.Drawing.Size(1396, 30);
            this.FlowLayoutPanel1.ResumeLayout(false);
            this.FlowLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);
        }
    }
}
