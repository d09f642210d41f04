#nullable disable
namespace DORVOLIO.Winforms
{
    partial class UcTwoDates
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
            this.DateTimePickerMonthF_end = new System.Windows.Forms.DateTimePicker();
            this.DateTimePickerMonthF = new System.Windows.Forms.DateTimePicker();
            this.ComboBoxMes = new System.Windows.Forms.ComboBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // DateTimePickerMonthF_end
            // 
            this.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF_end.Location = new System.Drawing.Point(201, 3);
            this.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end";
            this.DateTimePickerMonthF_end.Size = new System.Drawing.Size(92, 21);
            this.DateTimePickerMonthF_end.TabIndex = 51;
            // 
            // DateTimePickerMonthF
            // 
            this.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.DateTimePickerMonthF.Location = new System.Drawing.Point(105, 3);
            this.DateTimePickerMonthF.Name = "DateTimePickerMonthF";
            this.DateTimePickerMonthF.Size = new System.Drawing.Size(92, 21);
            this.DateTimePickerMonthF.TabIndex = 49;
            // 
            // ComboBoxMes
            // 
            this.ComboBoxMes.DropDownWidth = 120;
            this.ComboBoxMes.FormattingEnabled = true;
            this.ComboBoxMes.Location = new System.Drawing.Point(43, 3);
            this.ComboBoxMes.Name = "ComboBoxMes";
            this.ComboBoxMes.Size = new System.Drawing.Size(55, 20);
            this.ComboBoxMes.TabIndex = 78;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label3.Location = new System.Drawing.Point(4, 7);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(29, 12);
            this.Label3.TabIndex = 79;
            this.Label3.Text = "月份";
            // 
            // UcTwoDates
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.DateTimePickerMonthF_end);
            this.Controls.Add(this.DateTimePickerMonthF);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.ComboBoxMes);
            this.Name = "UcTwoDates";
            this.Size = new System.Drawing.Size(298, 27);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion
        public System.Windows.Forms.Button Btn查询按钮;
        public System.Windows.Forms.DateTimePicker DateTimePickerMonthF_end;
        public System.Windows.Forms.DateTimePicker DateTimePickerMonthF;
        public System.Windows.Forms.ComboBox ComboBoxMes;
        public System.Windows.Forms.Label Label3;
    }
}
