#nullable disable
namespace DORVOLIO.Winforms
{
    partial class UcSelectDatetimeSquare
    {
        /// <summary> 
        /// 必需的设计器变量。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary> 
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region 组件设计器生成的代码

        /// <summary> 
        /// 设计器支持所需的方法 - 不要修改
        /// 使用代码编辑器修改此方法的内容。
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
            this.DateTimePickerT1.Location = new System.Drawing.Point(179, 5);
            this.DateTimePickerT1.Name = "DateTimePickerT1";
            this.DateTimePickerT1.Size = new System.Drawing.Size(70, 21);
            this.DateTimePickerT1.TabIndex = 58;
            this.DateTimePickerT1.Value = new System.DateTime(2011, 10, 6, 0, 0, 0, 0);
            // 
            // DateTimePickerMonthF_end
            // 
            this.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF_end.Location = new System.Drawing.Point(75, 30);
            this.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end";
            this.DateTimePickerMonthF_end.Size = new System.Drawing.Size(98, 21);
            this.DateTimePickerMonthF_end.TabIndex = 51;
            // 
            // DateTimePickerMonthF
            // 
            this.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF.Location = new System.Drawing.Point(75, 5);
            this.DateTimePickerMonthF.Name = "DateTimePickerMonthF";
            this.DateTimePickerMonthF.Size = new System.Drawing.Size(98, 21);
            this.DateTimePickerMonthF.TabIndex = 49;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(3, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(53, 12);
            this.Label1.TabIndex = 56;
            this.Label1.Text = "开始时间";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(3, 34);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(53, 12);
            this.Label2.TabIndex = 57;
            this.Label2.Text = "结束时间";
            // 
            // DateTimePickerT2
            // 
            this.DateTimePickerT2.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.DateTimePickerT2.Location = new System.Drawing.Point(179, 30);
            this.DateTimePickerT2.Name = "DateTimePickerT2";
            this.DateTimePickerT2.Size = new System.Drawing.Size(70, 21);
            this.DateTimePickerT2.TabIndex = 59;
            this.DateTimePickerT2.Value = new System.DateTime(2011, 10, 6, 23, 59, 59, 0);
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label3.Location = new System.Drawing.Point(261, 9);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(29, 12);
            this.Label3.TabIndex = 79;
            this.Label3.Text = "月份";
            // 
            // ComboBoxMes
            // 
            this.ComboBoxMes.DropDownWidth = 120;
            this.ComboBoxMes.FormattingEnabled = true;
            this.ComboBoxMes.Location = new System.Drawing.Point(296, 6);
            this.ComboBoxMes.Name = "ComboBoxMes";
            this.ComboBoxMes.Size = new System.Drawing.Size(63, 20);
            this.ComboBoxMes.TabIndex = 78;
            // 
            // CheckBoxAllDates
            // 
            this.CheckBoxAllDates.FlatStyle = System.Windows.Forms.FlatStyle.System;
            this.CheckBoxAllDates.Location = new System.Drawing.Point(255, 33);
            this.CheckBoxAllDates.Name = "CheckBoxAllDates";
            this.CheckBoxAllDates.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.CheckBoxAllDates.Size = new System.Drawing.Size(102, 17);
            this.CheckBoxAllDates.TabIndex = 75;
            this.CheckBoxAllDates.Text = " 全部时间段 ";
            this.CheckBoxAllDates.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.CheckBoxAllDates.UseVisualStyleBackColor = true;
            // 
            // UcSelectDatetimeSquare
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.DateTimePickerT1);
            this.Controls.Add(this.DateTimePickerMonthF_end);
            this.Controls.Add(this.DateTimePickerMonthF);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.ComboBoxMes);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.CheckBoxAllDates);
            this.Controls.Add(this.DateTimePickerT2);
            this.Name = "UcSelectDatetimeSquare";
            this.Size = new System.Drawing.Size(366, 55);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.DateTimePicker DateTimePickerT1;
        private System.Windows.Forms.DateTimePicker DateTimePickerMonthF_end;
        private System.Windows.Forms.DateTimePicker DateTimePickerMonthF;
        private System.Windows.Forms.Label Label1;
        private System.Windows.Forms.Label Label2;
        public System.Windows.Forms.Button Btn查询按钮;
        private System.Windows.Forms.DateTimePicker DateTimePickerT2;
        private System.Windows.Forms.Label Label3;
        private System.Windows.Forms.ComboBox ComboBoxMes;
        public System.Windows.Forms.CheckBox CheckBoxAllDates;
    }
}
