namespace DORVOLIO.Winforms
{
    partial class Form一次性登录
    {
        /// <summary>
        /// 必需的设计器变量。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        internal System.Windows.Forms.DataGridView dgv;
        internal System.Windows.Forms.FlowLayoutPanel flpToolbar;
        private System.Windows.Forms.TextBox textBox查找;
        internal RoundButton btn全部;
        internal RoundButton btn刷新;
        internal RoundButton btn生成;
        internal RoundButton btn删除;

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
            this.btn全部 = new RoundButton();
            this.btn刷新 = new RoundButton();
            this.btn生成 = new RoundButton();
            this.btn删除 = new RoundButton();
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            this.SuspendLayout();
            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 0);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(996, 516);
            this.dgv.TabIndex = 1;
            this.dgv.CellEndEdit += new System.Windows.Forms.DataGridViewCellEventHandler(this.SaveData);
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.textBox查找);
            this.flpToolbar.Controls.Add(this.btn全部);
            this.flpToolbar.Controls.Add(this.btn刷新);
            this.flpToolbar.Controls.Add(this.btn生成);
            this.flpToolbar.Controls.Add(this.btn删除);
            this.flpToolbar.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.flpToolbar.Location = new System.Drawing.Point(0, 516);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(996, 66);
            this.flpToolbar.TabIndex = 2;
            // 
            // textBox查找
            // 
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找.Location = new System.Drawing.Point(10, 20);
            this.textBox查找.Margin = new System.Windows.Forms.Padding(10);
            this.textBox查找.Name = "textBox查找";
            this.textBox查找.Size = new System.Drawing.Size(185, 26);
            this.textBox查找.TabIndex = 5;
            this.textBox查找.TextChanged += new System.EventHandler(this.textBox查找_TextChanged);
            // 
            // btn全部
            // 
            this.btn全部.Location = new System.Drawing.Point(208, 13);
            this.btn全部.Name = "btn全部";
            this.btn全部.Size = new System.Drawing.Size(61, 41);
            this.btn全部.TabIndex = 9;
            this.btn全部.Text = "全部";
            this.btn全部.UseVisualStyleBackColor = true;
            this.btn全部.Click += new System.EventHandler(this.btn全部_Click);
            // 
            // btn刷新
            // 
            this.btn刷新.Location = new System.Drawing.Point(275, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(61, 41);
            this.btn刷新.TabIndex = 9;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new System.EventHandler(this.btn刷新_Click);
            // 
            // btn生成
            // 
            this.btn生成.Location = new System.Drawing.Point(342, 13);
            this.btn生成.Name = "btn生成";
            this.btn生成.Size = new System.Drawing.Size(61, 41);
            this.btn生成.TabIndex = 10;
            this.btn生成.Text = "生成";
            this.btn生成.UseVisualStyleBackColor = true;
            this.btn生成.Click += new System.EventHandler(this.btn生成_Click);
            // 
            // btn删除
            // 
            this.btn删除.ForeColor = System.Drawing.Color.Red;
            this.btn删除.Location = new System.Drawing.Point(409, 13);
            this.btn删除.Name = "btn删除";
            this.btn删除.Size = new System.Drawing.Size(61, 41);
            this.btn删除.TabIndex = 11;
            this.btn删除.Text = "删除";
            this.btn删除.UseVisualStyleBackColor = true;
            this.btn删除.Click += new System.EventHandler(this.btn删除_Click);
            // 
            // Form一次性登录
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(996, 582);
            this.Controls.Add(this.dgv);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form一次性登录";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "一次性登录/Token管理";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form一次性登录_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
