using RookieControls;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    partial class Form常规设置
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

        #region Windows 窗体设计器生成的代码

        /// <summary>
        /// 设计器支持所需的方法 - 不要修改
        /// 使用代码编辑器修改此方法的内容。
        /// </summary>
        private void InitializeComponent()
        {
            flowLayoutPanel1 = new FlowLayoutPanel();
            btn保存 = new RoundButton();
            ucInputBox1 = new UcInputBox();
            splitContainer1 = new SplitContainer();
            dgvOrder = new DataGridView();
            flpToolbar = new FlowLayoutPanel();
            flowLayoutPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)splitContainer1).BeginInit();
            splitContainer1.Panel1.SuspendLayout();
            splitContainer1.Panel2.SuspendLayout();
            splitContainer1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)dgvOrder).BeginInit();
            flpToolbar.SuspendLayout();
            SuspendLayout();
            // 
            // flowLayoutPanel1
            // 
            flowLayoutPanel1.Controls.Add(btn保存);
            flowLayoutPanel1.Dock = DockStyle.Bottom;
            flowLayoutPanel1.Location = new System.Drawing.Point(0, 309);
            flowLayoutPanel1.Name = "flowLayoutPanel1";
            flowLayoutPanel1.Size = new System.Drawing.Size(605, 52);
            flowLayoutPanel1.TabIndex = 31;
            // 
            // btn保存
            // 
            btn保存.Location = new System.Drawing.Point(3, 3);
            btn保存.Name = "btn保存";
            btn保存.Size = new System.Drawing.Size(76, 41);
            btn保存.TabIndex = 14;
            btn保存.Text = "保存";
            btn保存.UseVisualStyleBackColor = true;
            // 
            // ucInputBox1
            // 
            ucInputBox1.Location = new System.Drawing.Point(3, 13);
            ucInputBox1.Name = "ucInputBox1";
            ucInputBox1.Padding = new Padding(3);
            ucInputBox1.Size = new System.Drawing.Size(590, 84);
            ucInputBox1.TabIndex = 17;
            // 
            // splitContainer1
            // 
            splitContainer1.Dock = DockStyle.Fill;
            splitContainer1.Location = new System.Drawing.Point(0, 0);
            splitContainer1.Name = "splitContainer1";
            // 
            // splitContainer1.Panel1
            // 
            splitContainer1.Panel1.Controls.Add(dgvOrder);
            splitContainer1.Panel1Collapsed = true;
            // 
            // splitContainer1.Panel2
            // 
            splitContainer1.Panel2.Controls.Add(flpToolbar);
            splitContainer1.Panel2.Controls.Add(flowLayoutPanel1);
            splitContainer1.Size = new System.Drawing.Size(605, 361);
            splitContainer1.SplitterDistance = 467;
            splitContainer1.TabIndex = 9;
            // 
            // dgvOrder
            // 
            dgvOrder.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dgvOrder.Dock = DockStyle.Fill;
            dgvOrder.Location = new System.Drawing.Point(0, 0);
            dgvOrder.Name = "dgvOrder";
            dgvOrder.RowTemplate.Height = 23;
            dgvOrder.Size = new System.Drawing.Size(467, 100);
            dgvOrder.TabIndex = 6;
            dgvOrder.Visible = false;
            // 
            // flpToolbar
            // 
            flpToolbar.AutoScroll = true;
            flpToolbar.Controls.Add(ucInputBox1);
            flpToolbar.Dock = DockStyle.Fill;
            flpToolbar.Location = new System.Drawing.Point(0, 0);
            flpToolbar.Name = "flpToolbar";
            flpToolbar.Padding = new Padding(0, 10, 0, 0);
            flpToolbar.Size = new System.Drawing.Size(605, 309);
            flpToolbar.TabIndex = 7;
            // 
            // Form常规设置
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(605, 361);
            Controls.Add(splitContainer1);
            Name = "Form常规设置";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "常规设置";
            Load += Form常规设置_Load;
            flowLayoutPanel1.ResumeLayout(false);
            splitContainer1.Panel1.ResumeLayout(false);
            splitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)splitContainer1).EndInit();
            splitContainer1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)dgvOrder).EndInit();
            flpToolbar.ResumeLayout(false);
            ResumeLayout(false);
        }

        #endregion

        private FlowLayoutPanel flowLayoutPanel1;
        internal RoundButton btn保存;
        private UcInputBox ucInputBox1;
        private SplitContainer splitContainer1;
        internal DataGridView dgvOrder;
        internal FlowLayoutPanel flpToolbar;
    }
}
