using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Windows.Forms;
using System.Threading.Tasks;
namespace DORVOLIO.Winforms
{
    partial class Form商品批次管理
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            dgv = new DataGridView();
            flpToolbar = new FlowLayoutPanel();
            textBox查找 = new TextBox();
            btn全部 = new RoundButton();
            btn刷新 = new RoundButton();
            btn添加商品 = new RoundButton();
            btn删除 = new RoundButton();
            btn选择批次 = new RoundButton();
            checkBox过滤库存 = new CheckBox();
            numericUpDown库存 = new NumericUpDown();
            checkBox过期天数 = new CheckBox();
            numericUpDown过期天数 = new NumericUpDown();
            checkBox过滤隐藏 = new CheckBox();
            checkBox详细 = new CheckBox();
            flpOrder = new FlowLayoutPanel();
            label订单数量 = new Label();
            Val订单数量 = new NumericUpDown();
            label选定批次数量 = new Label();
            Val选定批次数量 = new NumericUpDown();
            label选定批次 = new Label();
            textBox选定批次 = new TextBox();
            btn清空选择 = new RoundButton();
            checkBox库存不足也可提交 = new CheckBox();
            btn提交 = new RoundButton();
            ((System.ComponentModel.ISupportInitialize)dgv).BeginInit();
            flpToolbar.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)numericUpDown库存).BeginInit();
            ((System.ComponentModel.ISupportInitialize)numericUpDown过期天数).BeginInit();
            flpOrder.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)Val订单数量).BeginInit();
            ((System.ComponentModel.ISupportInitialize)Val选定批次数量).BeginInit();
            SuspendLayout();
            // 
            // dgv
            // 
            dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dgv.Dock = DockStyle.Fill;
            dgv.Location = new Point(0, 0);
            dgv.Name = "dgv";
            dgv.RowTemplate.Height = 23;
            dgv.Size = new Size(958, 439);
            dgv.TabIndex = 1;
            dgv.CellDoubleClick += CellDblClick;
            dgv.CellEndEdit += SaveData;
            // 
            // flpToolbar
            // 
            flpToolbar.AutoScroll = true;
            flpToolbar.Controls.Add(textBox查找);
            flpToolbar.Controls.Add(btn全部);
            flpToolbar.Controls.Add(btn刷新);
            flpToolbar.Controls.Add(btn添加商品);
            flpToolbar.Controls.Add(btn删除);
            flpToolbar.Controls.Add(btn选择批次);
            flpToolbar.Controls.Add(checkBox过滤库存);
            flpToolbar.Controls.Add(numericUpDown库存);
            flpToolbar.Controls.Add(checkBox过期天数);
            flpToolbar.Controls.Add(numericUpDown过期天数);
            flpToolbar.Controls.Add(checkBox过滤隐藏);
            flpToolbar.Controls.Add(checkBox详细);
            flpToolbar.Dock = DockStyle.Bottom;
            flpToolbar.Location = new Point(0, 439);
            flpToolbar.Name = "flpToolbar";
            flpToolbar.Padding = new Padding(0, 10, 0, 0);
            flpToolbar.Size = new Size(1107, 66);
            flpToolbar.TabIndex = 2;
            // 
            // textBox查找
            // 
            textBox查找.Anchor = AnchorStyles.None;
            textBox查找.Font = new Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, 134);
            textBox查找.Location = new Point(10, 20);
            textBox查找.Margin = new Padding(10);
            textBox查找.Name = "textBox查找";
            textBox查找.Size = new Size(185, 26);
            textBox查找.TabIndex = 5;
            textBox查找.TextChanged += textBox查找_TextChanged;
            // 
            // btn全部
            // 
            btn全部.Anchor = AnchorStyles.None;
            btn全部.Location = new Point(208, 13);
            btn全部.Name = "btn全部";
            btn全部.Size = new Size(61, 41);
            btn全部.TabIndex = 9;
            btn全部.Text = "全部";
            btn全部.UseVisualStyleBackColor = true;
            btn全部.Click += btn全部_Click;
            // 
            // btn刷新
            // 
            btn刷新.Anchor = AnchorStyles.None;
            btn刷新.Location = new Point(275, 13);
            btn刷新.Name = "btn刷新";
            btn刷新.Size = new Size(61, 41);
            btn刷新.TabIndex = 9;
            btn刷新.Text = "刷新";
            btn刷新.UseVisualStyleBackColor = true;
            btn刷新.Click += btn刷新_Click;
            // 
            // btn添加商品
            // 
            btn添加商品.Anchor = AnchorStyles.None;
            btn添加商品.Location = new Point(342, 13);
            btn添加商品.Name = "btn添加商品";
            btn添加商品.Size = new Size(84, 41);
            btn添加商品.TabIndex = 2;
            btn添加商品.Text = "添加商品";
            btn添加商品.UseVisualStyleBackColor = true;
            btn添加商品.Click += btn添加商品_Click;
            // 
            // btn删除
            // 
            btn删除.Anchor = AnchorStyles.None;
            btn删除.Location = new Point(432, 13);
            btn删除.Name = "btn删除";
            btn删除.Size = new Size(58, 41);
            btn删除.TabIndex = 3;
            btn删除.Text = "隐藏";
            btn删除.UseVisualStyleBackColor = true;
            btn删除.Click += btn删除_Click;
            // 
            // btn选择批次
            // 
            btn选择批次.Anchor = AnchorStyles.None;
            btn选择批次.Location = new Point(496, 13);
            btn选择批次.Name = "btn选择批次";
            btn选择批次.Size = new Size(76, 41);
            btn选择批次.TabIndex = 4;
            btn选择批次.Text = "选择批次";
            btn选择批次.UseVisualStyleBackColor = true;
            btn选择批次.Click += btn选择批次_Click;
            // 
            // checkBox过滤库存
            // 
            checkBox过滤库存.Anchor = AnchorStyles.None;
            checkBox过滤库存.AutoSize = true;
            checkBox过滤库存.Location = new Point(595, 25);
            checkBox过滤库存.Margin = new Padding(20, 5, 5, 5);
            checkBox过滤库存.Name = "checkBox过滤库存";
            checkBox过滤库存.Size = new Size(78, 16);
            checkBox过滤库存.TabIndex = 2;
            checkBox过滤库存.Text = "过滤库存>";
            checkBox过滤库存.UseVisualStyleBackColor = true;
            checkBox过滤库存.CheckedChanged += apply_Changed;
            // 
            // numericUpDown库存
            // 
            numericUpDown库存.Anchor = AnchorStyles.None;
            numericUpDown库存.Location = new Point(683, 22);
            numericUpDown库存.Margin = new Padding(5, 3, 5, 5);
            numericUpDown库存.Maximum = new decimal(new int[] { 100000000, 0, 0, 0 });
            numericUpDown库存.Minimum = new decimal(new int[] { 100000000, 0, 0, int.MinValue });
            numericUpDown库存.Name = "numericUpDown库存";
            numericUpDown库存.Size = new Size(56, 21);
            numericUpDown库存.TabIndex = 3;
            numericUpDown库存.TextAlign = HorizontalAlignment.Center;
            numericUpDown库存.ValueChanged += numericUpDown库存_ValueChanged;
            // 
            // checkBox过期天数
            // 
            checkBox过期天数.Anchor = AnchorStyles.None;
            checkBox过期天数.AutoSize = true;
            checkBox过期天数.Location = new Point(749, 25);
            checkBox过期天数.Margin = new Padding(5);
            checkBox过期天数.Name = "checkBox过期天数";
            checkBox过期天数.Size = new Size(78, 16);
            checkBox过期天数.TabIndex = 2;
            checkBox过期天数.Text = "过期天数>";
            checkBox过期天数.UseVisualStyleBackColor = true;
            checkBox过期天数.CheckedChanged += apply_Changed;
            // 
            // numericUpDown过期天数
            // 
            numericUpDown过期天数.Anchor = AnchorStyles.None;
            numericUpDown过期天数.Location = new Point(837, 22);
            numericUpDown过期天数.Margin = new Padding(5, 3, 5, 5);
            numericUpDown过期天数.Maximum = new decimal(new int[] { 100000000, 0, 0, 0 });
            numericUpDown过期天数.Minimum = new decimal(new int[] { 100000000, 0, 0, int.MinValue });
            numericUpDown过期天数.Name = "numericUpDown过期天数";
            numericUpDown过期天数.Size = new Size(56, 21);
            numericUpDown过期天数.TabIndex = 3;
            numericUpDown过期天数.TextAlign = HorizontalAlignment.Center;
            numericUpDown过期天数.Value = new decimal(new int[] { 5, 0, 0, 0 });
            numericUpDown过期天数.ValueChanged += numericUpDown过期天数_ValueChanged;
            // 
            // checkBox过滤隐藏
            // 
            checkBox过滤隐藏.Anchor = AnchorStyles.None;
            checkBox过滤隐藏.AutoSize = true;
            checkBox过滤隐藏.Checked = true;
            checkBox过滤隐藏.CheckState = CheckState.Checked;
            checkBox过滤隐藏.Location = new Point(903, 25);
            checkBox过滤隐藏.Margin = new Padding(5);
            checkBox过滤隐藏.Name = "checkBox过滤隐藏";
            checkBox过滤隐藏.Size = new Size(72, 16);
            checkBox过滤隐藏.TabIndex = 2;
            checkBox过滤隐藏.Text = "过滤隐藏";
            checkBox过滤隐藏.UseVisualStyleBackColor = true;
            checkBox过滤隐藏.CheckedChanged += apply_Changed;
            // 
            // checkBox详细
            // 
            checkBox详细.Anchor = AnchorStyles.None;
            checkBox详细.AutoSize = true;
            checkBox详细.Location = new Point(985, 25);
            checkBox详细.Margin = new Padding(5);
            checkBox详细.Name = "checkBox详细";
            checkBox详细.Size = new Size(48, 16);
            checkBox详细.TabIndex = 2;
            checkBox详细.Text = "详细";
            checkBox详细.UseVisualStyleBackColor = true;
            checkBox详细.CheckedChanged += apply_Changed;
            // 
            // flpOrder
            // 
            flpOrder.Controls.Add(label订单数量);
            flpOrder.Controls.Add(Val订单数量);
            flpOrder.Controls.Add(label选定批次数量);
            flpOrder.Controls.Add(Val选定批次数量);
            flpOrder.Controls.Add(label选定批次);
            flpOrder.Controls.Add(textBox选定批次);
            flpOrder.Controls.Add(btn清空选择);
            flpOrder.Controls.Add(checkBox库存不足也可提交);
            flpOrder.Controls.Add(btn提交);
            flpOrder.Dock = DockStyle.Right;
            flpOrder.Location = new Point(958, 0);
            flpOrder.Name = "flpOrder";
            flpOrder.Padding = new Padding(10);
            flpOrder.Size = new Size(149, 439);
            flpOrder.TabIndex = 3;
            flpOrder.Visible = false;
            // 
            // label订单数量
            // 
            label订单数量.Location = new Point(13, 10);
            label订单数量.Name = "label订单数量";
            label订单数量.Size = new Size(120, 23);
            label订单数量.TabIndex = 0;
            label订单数量.Text = "订单数量";
            label订单数量.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Val订单数量
            // 
            Val订单数量.Location = new Point(13, 36);
            Val订单数量.Maximum = new decimal(new int[] { int.MaxValue, 0, 0, 0 });
            Val订单数量.Minimum = new decimal(new int[] { int.MaxValue, 0, 0, int.MinValue });
            Val订单数量.Name = "Val订单数量";
            Val订单数量.ReadOnly = true;
            Val订单数量.Size = new Size(120, 21);
            Val订单数量.TabIndex = 1;
            // 
            // label选定批次数量
            // 
            label选定批次数量.Location = new Point(13, 60);
            label选定批次数量.Name = "label选定批次数量";
            label选定批次数量.Size = new Size(120, 23);
            label选定批次数量.TabIndex = 0;
            label选定批次数量.Text = "选定批次数量";
            label选定批次数量.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Val选定批次数量
            // 
            Val选定批次数量.Location = new Point(13, 86);
            Val选定批次数量.Maximum = new decimal(new int[] { int.MaxValue, 0, 0, 0 });
            Val选定批次数量.Minimum = new decimal(new int[] { int.MaxValue, 0, 0, int.MinValue });
            Val选定批次数量.Name = "Val选定批次数量";
            Val选定批次数量.ReadOnly = true;
            Val选定批次数量.Size = new Size(120, 21);
            Val选定批次数量.TabIndex = 1;
            // 
            // label选定批次
            // 
            label选定批次.Location = new Point(13, 110);
            label选定批次.Name = "label选定批次";
            label选定批次.Size = new Size(120, 23);
            label选定批次.TabIndex = 0;
            label选定批次.Text = "选定批次数量";
            label选定批次.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // textBox选定批次
            // 
            textBox选定批次.Location = new Point(13, 136);
            textBox选定批次.Multiline = true;
            textBox选定批次.Name = "textBox选定批次";
            textBox选定批次.ReadOnly = true;
            textBox选定批次.ScrollBars = ScrollBars.Horizontal;
            textBox选定批次.Size = new Size(120, 177);
            textBox选定批次.TabIndex = 2;
            // 
            // btn清空选择
            // 
            btn清空选择.ForeColor = Color.OrangeRed;
            btn清空选择.Location = new Point(13, 319);
            btn清空选择.Name = "btn清空选择";
            btn清空选择.Size = new Size(120, 31);
            btn清空选择.TabIndex = 5;
            btn清空选择.Text = "清空选择";
            btn清空选择.UseVisualStyleBackColor = true;
            btn清空选择.Click += btn清空选择_Click;
            // 
            // checkBox库存不足也可提交
            // 
            checkBox库存不足也可提交.AutoSize = true;
            checkBox库存不足也可提交.Location = new Point(15, 358);
            checkBox库存不足也可提交.Margin = new Padding(5);
            checkBox库存不足也可提交.Name = "checkBox库存不足也可提交";
            checkBox库存不足也可提交.Size = new Size(120, 16);
            checkBox库存不足也可提交.TabIndex = 10;
            checkBox库存不足也可提交.Text = "库存不足也可提交";
            checkBox库存不足也可提交.UseVisualStyleBackColor = true;
            // 
            // btn提交
            // 
            btn提交.Location = new Point(13, 382);
            btn提交.Name = "btn提交";
            btn提交.Size = new Size(120, 41);
            btn提交.TabIndex = 11;
            btn提交.Text = "提交";
            btn提交.UseVisualStyleBackColor = true;
            btn提交.Click += btn提交_Click;
            // 
            // Form商品批次管理
            // 
            AutoScaleDimensions = new SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(1107, 505);
            Controls.Add(dgv);
            Controls.Add(flpOrder);
            Controls.Add(flpToolbar);
            Name = "Form商品批次管理";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "商品批次管理";
            TopMost = true;
            Activated += Form_Activated;
            FormClosing += Form_Closing;
            Load += Form商品批次管理_Load;
            ((System.ComponentModel.ISupportInitialize)dgv).EndInit();
            flpToolbar.ResumeLayout(false);
            flpToolbar.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)numericUpDown库存).EndInit();
            ((System.ComponentModel.ISupportInitialize)numericUpDown过期天数).EndInit();
            flpOrder.ResumeLayout(false);
            flpOrder.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)Val订单数量).EndInit();
            ((System.ComponentModel.ISupportInitialize)Val选定批次数量).EndInit();
            ResumeLayout(false);
        }

        #endregion

        internal DataGridView dgv;
        internal CheckBox checkBox过滤库存;
        internal FlowLayoutPanel flpToolbar;
        internal RoundButton btn添加商品;
        internal RoundButton btn删除;
        internal RoundButton btn选择批次;
        private NumericUpDown numericUpDown库存;
        public TextBox textBox查找;
        internal RoundButton btn全部;
        internal CheckBox checkBox过滤隐藏;
        private NumericUpDown numericUpDown过期天数;
        internal CheckBox checkBox过期天数;
        internal CheckBox checkBox详细;
        internal RoundButton btn刷新;
        private FlowLayoutPanel flpOrder;
        private Label label订单数量;
        private NumericUpDown Val订单数量;
        private Label label选定批次数量;
        private NumericUpDown Val选定批次数量;
        private Label label选定批次;
        private TextBox textBox选定批次;
        internal RoundButton btn清空选择;
        internal CheckBox checkBox库存不足也可提交;
        internal RoundButton btn提交;
    }
}
