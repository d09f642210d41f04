namespace DORVOLIO.Charts
{
    partial class FormLiveChartsTest
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            errorProvider1 = new System.Windows.Forms.ErrorProvider(components);
            MenuStripTop = new System.Windows.Forms.MenuStrip();
            Menu刷新 = new System.Windows.Forms.ToolStripMenuItem();
            ((System.ComponentModel.ISupportInitialize)errorProvider1).BeginInit();
            MenuStripTop.SuspendLayout();
            SuspendLayout();
            // 
            // errorProvider1
            // 
            errorProvider1.ContainerControl = this;
            // 
            // MenuStripTop
            // 
            MenuStripTop.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { Menu刷新 });
            MenuStripTop.Location = new System.Drawing.Point(0, 0);
            MenuStripTop.Name = "MenuStripTop";
            MenuStripTop.Size = new System.Drawing.Size(800, 25);
            MenuStripTop.TabIndex = 2;
            MenuStripTop.Text = "MenuStrip1";
            // 
            // Menu刷新
            // 
            Menu刷新.Name = "Menu刷新";
            Menu刷新.Size = new System.Drawing.Size(44, 21);
            Menu刷新.Text = "刷新";
            Menu刷新.Click += new System.EventHandler(Menu刷新_Click);
            // 
            // FormLiveChartsTest
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(800, 450);
            Controls.Add(MenuStripTop);
            Name = "FormLiveChartsTest";
            Text = "FormLiveChartsTest";
            Load += new System.EventHandler(FormLiveChartsTest_Load);
            ((System.ComponentModel.ISupportInitialize)errorProvider1).EndInit();
            MenuStripTop.ResumeLayout(false);
            MenuStripTop.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }

        private LiveCharts.WinForms.CartesianChart chart1;
        private System.Windows.Forms.ErrorProvider errorProvider1;
        internal System.Windows.Forms.MenuStrip MenuStripTop;
        internal System.Windows.Forms.ToolStripMenuItem Menu刷新;
    }
}
