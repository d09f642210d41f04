using System.Windows.Forms;

namespace DORVOLIO.Winforms {
    partial class UcSearchBar {
        /// <summary> 
        /// 必需的设计器变量。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region 组件设计器生成的代码

        /// <summary> 
        /// 设计器支持所需的方法 - 不要修改
        /// 使用代码编辑器修改此方法的内容。
        /// </summary>
        private void InitializeComponent() {
            ComboBox1 = new ComboBox();
            SearchBarCheckBox1 = new CheckBox();
            ComboBox2 = new ComboBox();
            TxtBoxSearch = new TextBox();
            FlowLayoutPanel1 = new FlowLayoutPanel();
            StatusLabel = new Label();
            btnSearch = new RoundButton();
            btnExportExcel = new RoundButton();
            btnBarchPrint = new RoundButton();
            CheckBox2 = new CheckBox();
            CheckBox3 = new CheckBox();
            SearchBarbtnCus1 = new RoundButton();
            SearchBarbtnCus2 = new RoundButton();
            SearchBarbtnCus3 = new RoundButton();
            SearchBarbtnCus4 = new RoundButton();
            SearchBarbtnCus5 = new RoundButton();
            SearchBarbtnCus6 = new RoundButton();
            SearchBarbtnCus7 = new RoundButton();
            btnAdd = new RoundButton();
            btnSave = new RoundButton();
            btnDel = new RoundButton();
            FlowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // ComboBox1
            // 
            ComboBox1.Anchor = AnchorStyles.Left;
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Location = new System.Drawing.Point(552, 5);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new System.Drawing.Size(82, 20);
            ComboBox1.TabIndex = 3;
            ComboBox1.Visible = false;
            // 
            // SearchBarCheckBox1
            // 
            SearchBarCheckBox1.Anchor = AnchorStyles.Left;
            SearchBarCheckBox1.AutoSize = true;
            SearchBarCheckBox1.FlatStyle = FlatStyle.System;
            SearchBarCheckBox1.Location = new System.Drawing.Point(728, 8);
            SearchBarCheckBox1.Name = "SearchBarCheckBox1";
            SearchBarCheckBox1.Size = new System.Drawing.Size(25, 13);
            SearchBarCheckBox1.TabIndex = 5;
            SearchBarCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            SearchBarCheckBox1.UseVisualStyleBackColor = true;
            SearchBarCheckBox1.Visible = false;
            // 
            // ComboBox2
            // 
            ComboBox2.Anchor = AnchorStyles.Left;
            ComboBox2.FormattingEnabled = true;
            ComboBox2.Location = new System.Drawing.Point(640, 5);
            ComboBox2.Name = "ComboBox2";
            ComboBox2.Size = new System.Drawing.Size(82, 20);
            ComboBox2.TabIndex = 4;
            ComboBox2.Visible = false;
            // 
            // TxtBoxSearch
            // 
            TxtBoxSearch.Anchor = AnchorStyles.Left;
            TxtBoxSearch.Font = new System.Drawing.Font("Arial", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            TxtBoxSearch.Location = new System.Drawing.Point(3, 3);
            TxtBoxSearch.Name = "TxtBoxSearch";
            TxtBoxSearch.Size = new System.Drawing.Size(250, 24);
            TxtBoxSearch.TabIndex = 0;
            // 
            // FlowLayoutPanel1
            // 
            FlowLayoutPanel1.Controls.Add(TxtBoxSearch);
            FlowLayoutPanel1.Controls.Add(StatusLabel);
            FlowLayoutPanel1.Controls.Add(btnSearch);
            FlowLayoutPanel1.Controls.Add(btnExportExcel);
            FlowLayoutPanel1.Controls.Add(btnBarchPrint);
            FlowLayoutPanel1.Controls.Add(ComboBox1);
            FlowLayoutPanel1.Controls.Add(ComboBox2);
            FlowLayoutPanel1.Controls.Add(SearchBarCheckBox1);
            FlowLayoutPanel1.Controls.Add(CheckBox2);
            FlowLayoutPanel1.Controls.Add(CheckBox3);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus1);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus2);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus3);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus4);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus5);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus6);
            FlowLayoutPanel1.Controls.Add(SearchBarbtnCus7);
            FlowLayoutPanel1.Controls.Add(btnAdd);
            FlowLayoutPanel1.Controls.Add(btnSave);
            FlowLayoutPanel1.Controls.Add(btnDel);
            FlowLayoutPanel1.Dock = DockStyle.Fill;
            FlowLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            FlowLayoutPanel1.Margin = new Padding(0);
            FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            FlowLayoutPanel1.Size = new System.Drawing.Size(1641, 30);
            FlowLayoutPanel1.TabIndex = 0;
            // 
            // StatusLabel
            // 
            StatusLabel.Anchor = AnchorStyles.Left;
            StatusLabel.AutoSize = true;
            StatusLabel.Location = new System.Drawing.Point(259, 9);
            StatusLabel.Name = "StatusLabel";
            StatusLabel.Size = new System.Drawing.Size(23, 12);
            StatusLabel.TabIndex = 243;
            StatusLabel.Text = "***";
            // 
            // btnSearch
            // 
            btnSearch.Anchor = AnchorStyles.Left;
            btnSearch.ImeMode = ImeMode.NoControl;
            btnSearch.Location = new System.Drawing.Point(288, 0);
            btnSearch.Margin = new Padding(3, 0, 3, 0);
            btnSearch.Name = "btnSearch";
            btnSearch.Size = new System.Drawing.Size(82, 30);
            btnSearch.TabIndex = 1;
            btnSearch.Text = "查 询";
            btnSearch.UseVisualStyleBackColor = true;
            // 
            // btnExportExcel
            // 
            btnExportExcel.Anchor = AnchorStyles.Left;
            btnExportExcel.ImeMode = ImeMode.NoControl;
            btnExportExcel.Location = new System.Drawing.Point(376, 0);
            btnExportExcel.Margin = new Padding(3, 0, 3, 0);
            btnExportExcel.Name = "btnExportExcel";
            btnExportExcel.Size = new System.Drawing.Size(82, 30);
            btnExportExcel.TabIndex = 2;
            btnExportExcel.Text = "Excel";
            btnExportExcel.UseVisualStyleBackColor = true;
            // 
            // btnBarchPrint
            // 
            btnBarchPrint.Anchor = AnchorStyles.Left;
            btnBarchPrint.ImeMode = ImeMode.NoControl;
            btnBarchPrint.Location = new System.Drawing.Point(464, 0);
            btnBarchPrint.Margin = new Padding(3, 0, 3, 0);
            btnBarchPrint.Name = "btnBarchPrint";
            btnBarchPrint.Size = new System.Drawing.Size(82, 30);
            btnBarchPrint.TabIndex = 13;
            btnBarchPrint.Text = "批量PDF";
            btnBarchPrint.UseVisualStyleBackColor = true;
            btnBarchPrint.Visible = false;
            // 
            // CheckBox2
            // 
            CheckBox2.Anchor = AnchorStyles.Left;
            CheckBox2.AutoSize = true;
            CheckBox2.FlatStyle = FlatStyle.System;
            CheckBox2.Location = new System.Drawing.Point(759, 8);
            CheckBox2.Name = "CheckBox2";
            CheckBox2.Size = new System.Drawing.Size(25, 13);
            CheckBox2.TabIndex = 11;
            CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            CheckBox2.UseVisualStyleBackColor = true;
            CheckBox2.Visible = false;
            // 
            // CheckBox3
            // 
            CheckBox3.Anchor = AnchorStyles.Left;
            CheckBox3.AutoSize = true;
            CheckBox3.FlatStyle = FlatStyle.System;
            CheckBox3.Location = new System.Drawing.Point(790, 8);
            CheckBox3.Name = "CheckBox3";
            CheckBox3.Size = new System.Drawing.Size(25, 13);
            CheckBox3.TabIndex = 12;
            CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            CheckBox3.UseVisualStyleBackColor = true;
            CheckBox3.Visible = false;
            // 
            // SearchBarbtnCus1
            // 
            SearchBarbtnCus1.Anchor = AnchorStyles.Left;
            SearchBarbtnCus1.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus1.Location = new System.Drawing.Point(821, 0);
            SearchBarbtnCus1.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus1.Name = "SearchBarbtnCus1";
            SearchBarbtnCus1.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus1.TabIndex = 6;
            SearchBarbtnCus1.Text = "销售单";
            SearchBarbtnCus1.UseVisualStyleBackColor = true;
            SearchBarbtnCus1.Visible = false;
            // 
            // SearchBarbtnCus2
            // 
            SearchBarbtnCus2.Anchor = AnchorStyles.Left;
            SearchBarbtnCus2.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus2.Location = new System.Drawing.Point(909, 0);
            SearchBarbtnCus2.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus2.Name = "SearchBarbtnCus2";
            SearchBarbtnCus2.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus2.TabIndex = 7;
            SearchBarbtnCus2.Text = "进货单";
            SearchBarbtnCus2.UseVisualStyleBackColor = true;
            SearchBarbtnCus2.Visible = false;
            // 
            // SearchBarbtnCus3
            // 
            SearchBarbtnCus3.Anchor = AnchorStyles.Left;
            SearchBarbtnCus3.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus3.Location = new System.Drawing.Point(997, 0);
            SearchBarbtnCus3.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus3.Name = "SearchBarbtnCus3";
            SearchBarbtnCus3.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus3.TabIndex = 14;
            SearchBarbtnCus3.Text = "进货单";
            SearchBarbtnCus3.UseVisualStyleBackColor = true;
            SearchBarbtnCus3.Visible = false;
            // 
            // SearchBarbtnCus4
            // 
            SearchBarbtnCus4.Anchor = AnchorStyles.Left;
            SearchBarbtnCus4.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus4.Location = new System.Drawing.Point(1085, 0);
            SearchBarbtnCus4.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus4.Name = "SearchBarbtnCus4";
            SearchBarbtnCus4.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus4.TabIndex = 15;
            SearchBarbtnCus4.Text = "进货单";
            SearchBarbtnCus4.UseVisualStyleBackColor = true;
            SearchBarbtnCus4.Visible = false;
            // 
            // SearchBarbtnCus5
            // 
            SearchBarbtnCus5.Anchor = AnchorStyles.Left;
            SearchBarbtnCus5.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus5.Location = new System.Drawing.Point(1173, 0);
            SearchBarbtnCus5.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus5.Name = "SearchBarbtnCus5";
            SearchBarbtnCus5.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus5.TabIndex = 16;
            SearchBarbtnCus5.Text = "btn5";
            SearchBarbtnCus5.UseVisualStyleBackColor = true;
            SearchBarbtnCus5.Visible = false;
            // 
            // SearchBarbtnCus6
            // 
            SearchBarbtnCus6.Anchor = AnchorStyles.Left;
            SearchBarbtnCus6.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus6.Location = new System.Drawing.Point(1261, 0);
            SearchBarbtnCus6.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus6.Name = "SearchBarbtnCus6";
            SearchBarbtnCus6.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus6.TabIndex = 17;
            SearchBarbtnCus6.Text = "btn6";
            SearchBarbtnCus6.UseVisualStyleBackColor = true;
            SearchBarbtnCus6.Visible = false;
            // 
            // SearchBarbtnCus7
            // 
            SearchBarbtnCus7.Anchor = AnchorStyles.Left;
            SearchBarbtnCus7.ImeMode = ImeMode.NoControl;
            SearchBarbtnCus7.Location = new System.Drawing.Point(1349, 0);
            SearchBarbtnCus7.Margin = new Padding(3, 0, 3, 0);
            SearchBarbtnCus7.Name = "SearchBarbtnCus7";
            SearchBarbtnCus7.Size = new System.Drawing.Size(82, 30);
            SearchBarbtnCus7.TabIndex = 18;
            SearchBarbtnCus7.Text = "btn7";
            SearchBarbtnCus7.UseVisualStyleBackColor = true;
            SearchBarbtnCus7.Visible = false;
            // 
            // btnAdd
            // 
            btnAdd.Anchor = AnchorStyles.Left;
            btnAdd.ForeColor = System.Drawing.Color.DarkGreen;
            btnAdd.ImeMode = ImeMode.NoControl;
            btnAdd.Location = new System.Drawing.Point(1437, 0);
            btnAdd.Margin = new Padding(3, 0, 3, 0);
            btnAdd.Name = "btnAdd";
            btnAdd.Size = new System.Drawing.Size(51, 30);
            btnAdd.TabIndex = 8;
            btnAdd.Text = "添加";
            btnAdd.UseVisualStyleBackColor = true;
            btnAdd.Visible = false;
            // 
            // btnSave
            // 
            btnSave.Anchor = AnchorStyles.Left;
            btnSave.ForeColor = System.Drawing.Color.MidnightBlue;
            btnSave.ImeMode = ImeMode.NoControl;
            btnSave.Location = new System.Drawing.Point(1494, 0);
            btnSave.Margin = new Padding(3, 0, 3, 0);
            btnSave.Name = "btnSave";
            btnSave.Size = new System.Drawing.Size(51, 30);
            btnSave.TabIndex = 9;
            btnSave.Text = "保存";
            btnSave.UseVisualStyleBackColor = true;
            btnSave.Visible = false;
            // 
            // btnDel
            // 
            btnDel.Anchor = AnchorStyles.Left;
            btnDel.ForeColor = System.Drawing.Color.OrangeRed;
            btnDel.ImeMode = ImeMode.NoControl;
            btnDel.Location = new System.Drawing.Point(1551, 0);
            btnDel.Margin = new Padding(3, 0, 3, 0);
            btnDel.Name = "btnDel";
            btnDel.Size = new System.Drawing.Size(51, 30);
            btnDel.TabIndex = 10;
            btnDel.Text = "删除";
            btnDel.UseVisualStyleBackColor = true;
            btnDel.Visible = false;
            // 
            // UcSearchBar
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            BorderStyle = BorderStyle.FixedSingle;
            Controls.Add(FlowLayoutPanel1);
            Name = "UcSearchBar";
            Size = new System.Drawing.Size(1641, 30);
            FlowLayoutPanel1.ResumeLayout(false);
            FlowLayoutPanel1.PerformLayout();
            ResumeLayout(false);
        }

        #endregion

        public System.Windows.Forms.ComboBox ComboBox1;
        public System.Windows.Forms.CheckBox SearchBarCheckBox1;
        public System.Windows.Forms.ComboBox ComboBox2;
        public System.Windows.Forms.TextBox TxtBoxSearch;
        public RoundButton SearchBarbtnCus1;
        public RoundButton btnExportExcel;
        public RoundButton btnSearch;
        public RoundButton SearchBarbtnCus2;
        private System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1;
        public RoundButton btnAdd;
        public RoundButton btnSave;
        public RoundButton btnDel;
        public System.Windows.Forms.CheckBox CheckBox2;
        public System.Windows.Forms.CheckBox CheckBox3;
        public RoundButton btnBarchPrint;
        public RoundButton SearchBarbtnCus3;
        public RoundButton SearchBarbtnCus4;
        public RoundButton SearchBarbtnCus5;
        public RoundButton SearchBarbtnCus6;
        public RoundButton SearchBarbtnCus7;
        public Label StatusLabel;
    }
}
