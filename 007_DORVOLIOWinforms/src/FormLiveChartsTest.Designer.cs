namespace DORVOLIO.Winforms
{
    partial class FormLiveChartsTest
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
            Menu刷新.Click += Menu刷新_Click;
            // 
            // FormLiveChartsTest
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(800, 450);
            Controls.Add(MenuStripTop);
            Name = "FormLiveChartsTest";
            Text = "FormLiveChartsTest";
            Load += FormLiveChartsTest_Load;
            ((System.ComponentModel.ISupportInitialize)errorProvider1).EndInit();
            MenuStripTop.ResumeLayout(false);
            MenuStripTop.PerformLayout();
            ResumeLayout(false);
            PerformLayout();

        }

        #endregion
        private LiveCharts.WinForms.CartesianChart chart1;
        private System.Windows.Forms.ErrorProvider errorProvider1;
        internal System.Windows.Forms.MenuStrip MenuStripTop;
        internal System.Windows.Forms.ToolStripMenuItem Menu刷新;
    }
}
