namespace DORVOLIO.Winforms
{
    partial class Form抽奖记录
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
            this.textBox查找 = new System.Windows.Forms.TextBox();
            this.label1 = new System.Windows.Forms.Label();
            this.btn刷新 = new DORVOLIO.Winforms.RoundButton();
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            this.SuspendLayout();
            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 41);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(882, 451);
            this.dgv.TabIndex = 1;
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.textBox查找);
            this.flpToolbar.Controls.Add(this.label1);
            this.flpToolbar.Controls.Add(this.btn刷新);
            this.flpToolbar.Dock = System.Windows.Forms.DockStyle.Top;
            this.flpToolbar.Location = new System.Drawing.Point(0, 0);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(882, 41);
            this.flpToolbar.TabIndex = 2;
            // 
            // textBox查找
            // 
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找.Location = new System.Drawing.Point(10, 10);
            this.textBox查找.Margin = new System.Windows.Forms.Padding(10, 0, 0, 0);
            this.textBox查找.Name = "textBox查找";
            this.textBox查找.Size = new System.Drawing.Size(433, 26);
            this.textBox查找.TabIndex = 5;
            this.textBox查找.TextChanged += new System.EventHandler(this.textBox查找_TextChanged);
            // 
            // label1
            // 
            this.label1.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(453, 15);
            this.label1.Margin = new System.Windows.Forms.Padding(10, 5, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(0, 12);
            this.label1.TabIndex = 12;
            this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // btn刷新
            // 
            this.btn刷新.Location = new System.Drawing.Point(466, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(56, 22);
            this.btn刷新.TabIndex = 13;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new System.EventHandler(this.btn刷新_Click);
            // 
            // Form抽奖记录
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(882, 492);
            this.Controls.Add(this.dgv);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form抽奖记录";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "抽奖记录";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form抽奖记录_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
