namespace DORVOLIO.Winforms
{
    partial class Form选择客户
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.SplitContainer1 = new System.Windows.Forms.SplitContainer();
            this.dgvCategories = new System.Windows.Forms.DataGridView();
            this.dgvProducts = new System.Windows.Forms.DataGridView();
            this.FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            this.textBox查找 = new System.Windows.Forms.TextBox();
            this.btn查找 = new RoundButton();
            this.label1 = new System.Windows.Forms.Label();
            this.btn全部 = new RoundButton();
            this.btn确定 = new RoundButton();
            this.btn取消 = new RoundButton();
            ((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).BeginInit();
            this.SplitContainer1.Panel1.SuspendLayout();
            this.SplitContainer1.Panel2.SuspendLayout();
            this.SplitContainer1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvCategories)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).BeginInit();
            this.FlowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // SplitContainer1
            // 
            this.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.SplitContainer1.Location = new System.Drawing.Point(0, 0);
            this.SplitContainer1.Name = "SplitContainer1";
            // 
            // SplitContainer1.Panel1
            // 
            this.SplitContainer1.Panel1.Controls.Add(this.dgvCategories);
            this.SplitContainer1.Panel1Collapsed = true;
            // 
            // SplitContainer1.Panel2
            // 
            this.SplitContainer1.Panel2.Controls.Add(this.dgvProducts);
            this.SplitContainer1.Panel2.Padding = new System.Windows.Forms.Padding(3);
            this.SplitContainer1.Size = new System.Drawing.Size(1195, 555);
            this.SplitContainer1.SplitterDistance = 243;
            this.SplitContainer1.SplitterWidth = 10;
            this.SplitContainer1.TabIndex = 5;
            // 
            // dgvCategories
            // 
            this.dgvCategories.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvCategories.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvCategories.Location = new System.Drawing.Point(0, 0);
            this.dgvCategories.Name = "dgvCategories";
            this.dgvCategories.RowTemplate.Height = 23;
            this.dgvCategories.Size = new System.Drawing.Size(243, 428);
            this.dgvCategories.TabIndex = 2;
            this.dgvCategories.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvCategories_cell_click);
            // 
            // dgvProducts
            // 
            this.dgvProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvProducts.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvProducts.Location = new System.Drawing.Point(3, 3);
            this.dgvProducts.Name = "dgvProducts";
            this.dgvProducts.RowTemplate.Height = 23;
            this.dgvProducts.Size = new System.Drawing.Size(1189, 549);
            this.dgvProducts.TabIndex = 1;
            this.dgvProducts.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvProducts_cell_click);
            // 
            // FlowLayoutPanel1
            // 
            this.FlowLayoutPanel1.Controls.Add(this.textBox查找);
            this.FlowLayoutPanel1.Controls.Add(this.btn查找);
            this.FlowLayoutPanel1.Controls.Add(this.label1);
            this.FlowLayoutPanel1.Controls.Add(this.btn全部);
            this.FlowLayoutPanel1.Controls.Add(this.btn确定);
            this.FlowLayoutPanel1.Controls.Add(this.btn取消);
            this.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.FlowLayoutPanel1.Location = new System.Drawing.Point(0, 555);
            this.FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            this.FlowLayoutPanel1.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.FlowLayoutPanel1.Size = new System.Drawing.Size(1195, 63);
            this.FlowLayoutPanel1.TabIndex = 0;
            // 
            // textBox查找
            // 
            this.textBox查找.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找.Location = new System.Drawing.Point(10, 20);
            this.textBox查找.Margin = new System.Windows.Forms.Padding(10);
            this.textBox查找.Name = "textBox查找";
            this.textBox查找.Size = new System.Drawing.Size(261, 26);
            this.textBox查找.TabIndex = 0;
            this.textBox查找.TextChanged += new System.EventHandler(this.textBox1_TextChanged);
            // 
            // btn查找
            // 
            this.btn查找.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn查找.Location = new System.Drawing.Point(284, 13);
            this.btn查找.Name = "btn查找";
            this.btn查找.Size = new System.Drawing.Size(61, 41);
            this.btn查找.TabIndex = 2;
            this.btn查找.Text = "查找";
            this.btn查找.UseVisualStyleBackColor = true;
            this.btn查找.Click += new System.EventHandler(this.btn查找_Click);
            // 
            // label1
            // 
            this.label1.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(358, 32);
            this.label1.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(0, 12);
            this.label1.TabIndex = 7;
            this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // btn全部
            // 
            this.btn全部.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn全部.Location = new System.Drawing.Point(371, 13);
            this.btn全部.Name = "btn全部";
            this.btn全部.Size = new System.Drawing.Size(61, 41);
            this.btn全部.TabIndex = 8;
            this.btn全部.Text = "全部";
            this.btn全部.UseVisualStyleBackColor = true;
            this.btn全部.Click += new System.EventHandler(this.btn全部_Click);
            // 
            // btn确定
            // 
            this.btn确定.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn确定.Location = new System.Drawing.Point(438, 13);
            this.btn确定.Name = "btn确定";
            this.btn确定.Size = new System.Drawing.Size(146, 41);
            this.btn确定.TabIndex = 3;
            this.btn确定.Text = "确定";
            this.btn确定.UseVisualStyleBackColor = true;
            this.btn确定.Click += new System.EventHandler(this.btn确定_Click);
            // 
            // btn取消
            // 
            this.btn取消.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn取消.Location = new System.Drawing.Point(590, 13);
            this.btn取消.Name = "btn取消";
            this.btn取消.Size = new System.Drawing.Size(146, 41);
            this.btn取消.TabIndex = 5;
            this.btn取消.Text = "取消";
            this.btn取消.UseVisualStyleBackColor = true;
            this.btn取消.Click += new System.EventHandler(this.btn取消_Click);
            // 
            // Form选择客户
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1195, 618);
            this.Controls.Add(this.SplitContainer1);
            this.Controls.Add(this.FlowLayoutPanel1);
            this.Name = "Form选择客户";
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "选择客户";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form选择客户_Load);
            this.SplitContainer1.Panel1.ResumeLayout(false);
            this.SplitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).EndInit();
            this.SplitContainer1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvCategories)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).EndInit();
            this.FlowLayoutPanel1.ResumeLayout(false);
            this.FlowLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);

        }

        internal System.Windows.Forms.SplitContainer SplitContainer1;
        internal System.Windows.Forms.DataGridView dgvProducts;
        internal System.Windows.Forms.DataGridView dgvCategories;
        internal System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1;
        internal RoundButton btn查找;
        internal RoundButton btn确定;
        private System.Windows.Forms.TextBox textBox查找;
        internal RoundButton btn取消;
        private System.Windows.Forms.Label label1;
        internal RoundButton btn全部;
    }
}
