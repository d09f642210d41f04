using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    partial class FormBaseDemo
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        #region Windows Form Designer generated code

        //FormBaseDemo overrides dispose to clean up the component list.
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }


        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.dgv = new DataGridView();
            this.flpToolbar = new FlowLayoutPanel();
            this.textBox查找 = new TextBox();
            this.btn全部 = new RoundButton();
            this.btn刷新 = new RoundButton();
            this.flpOrder = new FlowLayoutPanel();
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            this.SuspendLayout();

            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 0);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(958, 439);
            this.dgv.TabIndex = 1;
            this.dgv.CellEndEdit += new DataGridViewCellEventHandler(this.SaveData);

            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.textBox查找);
            this.flpToolbar.Controls.Add(this.btn全部);
            this.flpToolbar.Controls.Add(this.btn刷新);
            this.flpToolbar.Dock = DockStyle.Bottom;
            this.flpToolbar.Location = new System.Drawing.Point(0, 439);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(1107, 66);
            this.flpToolbar.TabIndex = 2;

            // 
            // textBox查找
            // 
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,
                ((byte)(134)));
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
            // flpOrder
            // 
            this.flpOrder.Dock = DockStyle.Right;
            this.flpOrder.Location = new System.Drawing.Point(958, 0);
            this.flpOrder.Name = "flpOrder";
            this.flpOrder.Padding = new System.Windows.Forms.Padding(10);
            this.flpOrder.Size = new System.Drawing.Size(149, 439);
            this.flpOrder.TabIndex = 3;
            this.flpOrder.Visible = false;
            // 
            // FormBaseDemo
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1107, 505);
            this.Controls.Add(this.dgv);
            this.Controls.Add(this.flpOrder);
            this.Controls.Add(this.flpToolbar);
            this.Name = "FormBaseDemo";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "FormBaseDemo";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.FormBaseDemo_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.ResumeLayout(false);
        }

        #endregion

        internal DataGridView dgv;
        internal FlowLayoutPanel flpToolbar;
        private TextBox textBox查找;
        internal RoundButton btn全部;
        internal RoundButton btn刷新;
        private FlowLayoutPanel flpOrder;
    }
}
