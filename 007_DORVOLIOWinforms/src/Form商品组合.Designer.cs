namespace DORVOLIO.Winforms
{
    partial class Form商品组合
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
            this.btn新单 = new DORVOLIO.Winforms.RoundButton();
            this.btn删除主单 = new DORVOLIO.Winforms.RoundButton();
            this.btn生成销售单 = new DORVOLIO.Winforms.RoundButton();
            this.label1 = new System.Windows.Forms.Label();
            this.btn添加商品 = new DORVOLIO.Winforms.RoundButton();
            this.btn刷新 = new DORVOLIO.Winforms.RoundButton();
            this.btn删除 = new DORVOLIO.Winforms.RoundButton();
            this.btn保存 = new DORVOLIO.Winforms.RoundButton();
            this.checkBoxProductGroupEnable = new System.Windows.Forms.CheckBox();
            this.splitContainer1 = new System.Windows.Forms.SplitContainer();
            this.dgvMain = new System.Windows.Forms.DataGridView();
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer1)).BeginInit();
            this.splitContainer1.Panel1.SuspendLayout();
            this.splitContainer1.Panel2.SuspendLayout();
            this.splitContainer1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvMain)).BeginInit();
            this.SuspendLayout();
            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 0);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(628, 427);
            this.dgv.TabIndex = 1;
            this.dgv.CellDoubleClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.CellDblClick);
            this.dgv.CellEndEdit += new System.Windows.Forms.DataGridViewCellEventHandler(this.SaveData);
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.btn新单);
            this.flpToolbar.Controls.Add(this.btn删除主单);
            this.flpToolbar.Controls.Add(this.btn生成销售单);
            this.flpToolbar.Controls.Add(this.label1);
            this.flpToolbar.Controls.Add(this.btn添加商品);
            this.flpToolbar.Controls.Add(this.btn刷新);
            this.flpToolbar.Controls.Add(this.btn删除);
            this.flpToolbar.Controls.Add(this.btn保存);
            this.flpToolbar.Controls.Add(this.checkBoxProductGroupEnable);
            this.flpToolbar.Dock = System.Windows.Forms.DockStyle.Top;
            this.flpToolbar.Location = new System.Drawing.Point(0, 0);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(882, 65);
            this.flpToolbar.TabIndex = 2;
            // 
            // btn新单
            // 
            this.btn新单.Location = new System.Drawing.Point(3, 13);
            this.btn新单.Name = "btn新单";
            this.btn新单.Size = new System.Drawing.Size(84, 41);
            this.btn新单.TabIndex = 10;
            this.btn新单.Text = "新加";
            this.btn新单.UseVisualStyleBackColor = true;
            this.btn新单.Click += new System.EventHandler(this.btn新单_Click);
            // 
            // btn删除主单
            // 
            this.btn删除主单.Location = new System.Drawing.Point(93, 13);
            this.btn删除主单.Name = "btn删除主单";
            this.btn删除主单.Size = new System.Drawing.Size(68, 41);
            this.btn删除主单.TabIndex = 3;
            this.btn删除主单.Text = "删除";
            this.btn删除主单.UseVisualStyleBackColor = true;
            this.btn删除主单.Click += new System.EventHandler(this.btn删除主单_Click);
            // 
            // btn生成销售单
            // 
            this.btn生成销售单.Location = new System.Drawing.Point(167, 13);
            this.btn生成销售单.Name = "btn生成销售单";
            this.btn生成销售单.Size = new System.Drawing.Size(88, 41);
            this.btn生成销售单.TabIndex = 24;
            this.btn生成销售单.Text = "生成销售单";
            this.btn生成销售单.UseVisualStyleBackColor = true;
            this.btn生成销售单.Click += new System.EventHandler(this.btn生成销售单_Click);
            // 
            // label1
            // 
            this.label1.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(268, 32);
            this.label1.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(0, 12);
            this.label1.TabIndex = 11;
            this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // btn添加商品
            // 
            this.btn添加商品.Location = new System.Drawing.Point(281, 13);
            this.btn添加商品.Name = "btn添加商品";
            this.btn添加商品.Size = new System.Drawing.Size(84, 41);
            this.btn添加商品.TabIndex = 15;
            this.btn添加商品.Text = "添加商品";
            this.btn添加商品.UseVisualStyleBackColor = true;
            this.btn添加商品.Click += new System.EventHandler(this.btn添加商品_Click);
            // 
            // btn刷新
            // 
            this.btn刷新.Location = new System.Drawing.Point(371, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(61, 41);
            this.btn刷新.TabIndex = 9;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new System.EventHandler(this.btn刷新_Click);
            // 
            // btn删除
            // 
            this.btn删除.Location = new System.Drawing.Point(438, 13);
            this.btn删除.Name = "btn删除";
            this.btn删除.Size = new System.Drawing.Size(58, 41);
            this.btn删除.TabIndex = 3;
            this.btn删除.Text = "删除";
            this.btn删除.UseVisualStyleBackColor = true;
            this.btn删除.Click += new System.EventHandler(this.btn删除_Click);
            // 
            // btn保存
            // 
            this.btn保存.Location = new System.Drawing.Point(502, 13);
            this.btn保存.Name = "btn保存";
            this.btn保存.Size = new System.Drawing.Size(76, 41);
            this.btn保存.TabIndex = 14;
            this.btn保存.Text = "保存";
            this.btn保存.UseVisualStyleBackColor = true;
            this.btn保存.Click += new System.EventHandler(this.btn保存_Click);
            // 
            // checkBoxProductGroupEnable
            // 
            this.checkBoxProductGroupEnable.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.checkBoxProductGroupEnable.AutoSize = true;
            this.checkBoxProductGroupEnable.Location = new System.Drawing.Point(584, 25);
            this.checkBoxProductGroupEnable.Name = "checkBoxProductGroupEnable";
            this.checkBoxProductGroupEnable.Padding = new System.Windows.Forms.Padding(3, 0, 0, 0);
            this.checkBoxProductGroupEnable.Size = new System.Drawing.Size(99, 16);
            this.checkBoxProductGroupEnable.TabIndex = 23;
            this.checkBoxProductGroupEnable.Text = "商品组合启用";
            this.checkBoxProductGroupEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.checkBoxProductGroupEnable.UseVisualStyleBackColor = true;
            // 
            // splitContainer1
            // 
            this.splitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.splitContainer1.Location = new System.Drawing.Point(0, 65);
            this.splitContainer1.Name = "splitContainer1";
            // 
            // splitContainer1.Panel1
            // 
            this.splitContainer1.Panel1.Controls.Add(this.dgvMain);
            // 
            // splitContainer1.Panel2
            // 
            this.splitContainer1.Panel2.Controls.Add(this.dgv);
            this.splitContainer1.Size = new System.Drawing.Size(882, 427);
            this.splitContainer1.SplitterDistance = 246;
            this.splitContainer1.SplitterWidth = 8;
            this.splitContainer1.TabIndex = 7;
            // 
            // dgvMain
            // 
            this.dgvMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvMain.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvMain.Location = new System.Drawing.Point(0, 0);
            this.dgvMain.Name = "dgvMain";
            this.dgvMain.RowTemplate.Height = 23;
            this.dgvMain.Size = new System.Drawing.Size(246, 427);
            this.dgvMain.TabIndex = 2;
            // 
            // Form商品组合
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(882, 492);
            this.Controls.Add(this.splitContainer1);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form商品组合";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "商品组合";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form商品组合_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.splitContainer1.Panel1.ResumeLayout(false);
            this.splitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer1)).EndInit();
            this.splitContainer1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvMain)).EndInit();
            this.ResumeLayout(false);
        }

        #endregion

        internal System.Windows.Forms.DataGridView dgv;
        internal System.Windows.Forms.FlowLayoutPanel flpToolbar;
        internal RoundButton btn删除;
        internal RoundButton btn刷新;
        internal RoundButton btn新单;
        private System.Windows.Forms.Label label1;
        internal RoundButton btn保存;
        private System.Windows.Forms.SplitContainer splitContainer1;
        internal System.Windows.Forms.DataGridView dgvMain;
        internal RoundButton btn删除主单;
        internal RoundButton btn添加商品;
        private System.Windows.Forms.CheckBox checkBoxProductGroupEnable;
        internal RoundButton btn生成销售单;
    }
}
