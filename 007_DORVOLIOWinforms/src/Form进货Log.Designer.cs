namespace DORVOLIO.Winforms
{
    partial class Form进货Log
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
            this.dgv = new System.Windows.Forms.DataGridView();
            this.flpToolbar = new System.Windows.Forms.FlowLayoutPanel();
            this.btn刷新 = new RoundButton();
            this.textBox查找 = new System.Windows.Forms.TextBox();
            this.label1 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            this.SuspendLayout();
            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 53);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(882, 439);
            this.dgv.TabIndex = 1;
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.textBox查找);
            this.flpToolbar.Controls.Add(this.label1);
            this.flpToolbar.Controls.Add(btn刷新);
            this.flpToolbar.Dock = System.Windows.Forms.DockStyle.Top;
            this.flpToolbar.Location = new System.Drawing.Point(0, 0);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(882, 53);
            this.flpToolbar.TabIndex = 2;
            // 
            // btn刷新
            // 
            btn刷新.Location = new System.Drawing.Point(286, 13);
            btn刷新.Name = "btn刷新";
            btn刷新.Size = new System.Drawing.Size(61, 28);
            btn刷新.TabIndex = 10;
            btn刷新.Text = "刷新";
            btn刷新.UseVisualStyleBackColor = true;
            btn刷新.Click += new System.EventHandler(this.btn刷新_Click);
            // 
            // textBox查找
            // 
            this.textBox查找.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找.Location = new System.Drawing.Point(10, 15);
            this.textBox查找.Margin = new System.Windows.Forms.Padding(10, 5, 10, 10);
            this.textBox查找.Name = "textBox查找";
            this.textBox查找.Size = new System.Drawing.Size(243, 26);
            this.textBox查找.TabIndex = 11;
            this.textBox查找.TextChanged += new System.EventHandler(this.textBox查找_TextChanged);
            // 
            // label1
            // 
            this.label1.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(273, 30);
            this.label1.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(0, 12);
            this.label1.TabIndex = 12;
            this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // Form进货Log
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(882, 492);
            this.Controls.Add(this.dgv);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form进货Log";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "数据浏览器";
            this.FormClosing += Form_Closing;
            this.Load += new System.EventHandler(this.Form抽奖设置_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.ResumeLayout(false);

        }
        #endregion

        internal System.Windows.Forms.DataGridView dgv;
        internal System.Windows.Forms.FlowLayoutPanel flpToolbar;
        internal RoundButton btn刷新;
        private System.Windows.Forms.TextBox textBox查找;
        private System.Windows.Forms.Label label1;
    }
}
