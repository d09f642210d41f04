namespace DORVOLIO.Winforms
{
    partial class FormSalvador电子发票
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
            this.dgvProducts = new System.Windows.Forms.DataGridView();
            this.FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            this.textBox查找 = new System.Windows.Forms.TextBox();
            this.btn查找 = new RoundButton();
            this.label1 = new System.Windows.Forms.Label();
            this.btn确定 = new RoundButton();
            this.btn取消 = new RoundButton();
            ((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).BeginInit();
            this.SplitContainer1.Panel2.SuspendLayout();
            this.SplitContainer1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).BeginInit();
            this.FlowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // SplitContainer1
            // 
            this.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.SplitContainer1.Location = new System.Drawing.Point(0, 0);
            this.SplitContainer1.Name = "SplitContainer1";
            this.SplitContainer1.Panel1Collapsed = true;
            this.SplitContainer1.Panel2.Controls.Add(this.dgvProducts);
            this.SplitContainer1.Panel2.Padding = new System.Windows.Forms.Padding(3);
            this.SplitContainer1.Size = new System.Drawing.Size(938, 601);
            this.SplitContainer1.SplitterDistance = 243;
            this.SplitContainer1.SplitterWidth = 10;
            this.SplitContainer1.TabIndex = 7;
            // 
            // dgvProducts
            // 
            this.dgvProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvProducts.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvProducts.Location = new System.Drawing.Point(3, 3);
            this.dgvProducts.Name = "dgvProducts";
            this.dgvProducts.RowTemplate.Height = 23;
            this.dgvProducts.Size = new System.Drawing.Size(932, 595);
            this.dgvProducts.TabIndex = 1;
            // 
            // FlowLayoutPanel1
            // 
            this.FlowLayoutPanel1.Controls.Add(this.textBox查找);
            this.FlowLayoutPanel1.Controls.Add(this.btn查找);
            this.FlowLayoutPanel1.Controls.Add(this.label1);
            this.FlowLayoutPanel1.Controls.Add(this.btn确定);
            this.FlowLayoutPanel1.Controls.Add(this.btn取消);
            this.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.FlowLayoutPanel1.Location = new System.Drawing.Point(0, 601);
            this.FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            this.FlowLayoutPanel1.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.FlowLayoutPanel1.Size = new System.Drawing.Size(938, 63);
            this.FlowLayoutPanel1.TabIndex = 6;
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
            // btn确定
            // 
            this.btn确定.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn确定.Location = new System.Drawing.Point(371, 13);
            this.btn确定.Name = "btn确定";
            this.btn确定.Size = new System.Drawing.Size(146, 41);
            this.btn确定.TabIndex = 3;
            this.btn确定.Text = "确定";
            this.btn确定.UseVisualStyleBackColor = true;
            // 
            // btn取消
            // 
            this.btn取消.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn取消.Location = new System.Drawing.Point(523, 13);
            this.btn取消.Name = "btn取消";
            this.btn取消.Size = new System.Drawing.Size(146, 41);
            this.btn取消.TabIndex = 5;
            this.btn取消.Text = "取消";
            this.btn取消.UseVisualStyleBackColor = true;
            // 
            // FormSalvador电子发票
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(938, 664);
            this.Controls.Add(this.SplitContainer1);
            this.Controls.Add(this.FlowLayoutPanel1);
            this.Name = "FormSalvador电子发票";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Factura Electrónica";
            this.SplitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).EndInit();
            this.SplitContainer1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).EndInit();
            this.FlowLayoutPanel1.ResumeLayout(false);
            this.FlowLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);

        }

        internal System.Windows.Forms.SplitContainer SplitContainer1;
        internal System.Windows.Forms.DataGridView dgvProducts;
        internal System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1;
        private System.Windows.Forms.TextBox textBox查找;
        internal RoundButton btn查找;
        private System.Windows.Forms.Label label1;
        internal RoundButton btn确定;
        internal RoundButton btn取消;
    }
}
