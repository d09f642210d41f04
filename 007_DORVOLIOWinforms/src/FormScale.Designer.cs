namespace DORVOLIO.Winforms
{
    partial class FormScale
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
            this.labelValue = new System.Windows.Forms.Label();
            this.labelClose = new System.Windows.Forms.Label();
            this.labelAuto = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // labelValue
            // 
            this.labelValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.labelValue.Font = new System.Drawing.Font("宋体", 24F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.labelValue.Location = new System.Drawing.Point(0, 0);
            this.labelValue.Name = "labelValue";
            this.labelValue.Size = new System.Drawing.Size(199, 70);
            this.labelValue.TabIndex = 1;
            this.labelValue.Text = "0.00";
            this.labelValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.labelValue.Click += new System.EventHandler(this.labelValue_Click);
            // 
            // labelClose
            // 
            this.labelClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.labelClose.Font = new System.Drawing.Font("宋体", 24F);
            this.labelClose.ForeColor = System.Drawing.Color.Blue;
            this.labelClose.Location = new System.Drawing.Point(261, 0);
            this.labelClose.Name = "labelClose";
            this.labelClose.Size = new System.Drawing.Size(48, 70);
            this.labelClose.TabIndex = 2;
            this.labelClose.Text = "✕";
            this.labelClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.labelClose.Click += new System.EventHandler(this.labelClose_Click);
            // 
            // labelAuto
            // 
            this.labelAuto.Dock = System.Windows.Forms.DockStyle.Right;
            this.labelAuto.Font = new System.Drawing.Font("宋体", 15.75F);
            this.labelAuto.ForeColor = System.Drawing.Color.SlateGray;
            this.labelAuto.Location = new System.Drawing.Point(199, 0);
            this.labelAuto.Name = "labelAuto";
            this.labelAuto.Size = new System.Drawing.Size(62, 70);
            this.labelAuto.TabIndex = 3;
            this.labelAuto.Text = "Auto";
            this.labelAuto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.labelAuto.Click += new System.EventHandler(this.labelAuto_Click);
            // 
            // FormScale
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(309, 70);
            this.Controls.Add(this.labelValue);
            this.Controls.Add(this.labelAuto);
            this.Controls.Add(this.labelClose);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Name = "FormScale";
            this.Opacity = 0.85D;
            this.ShowIcon = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Scale";
            this.TopMost = true;
            this.Load += new System.EventHandler(this.FormScale_Load);
            this.ResumeLayout(false);

        }

        private System.Windows.Forms.Label labelValue;
        private System.Windows.Forms.Label labelClose;
        private System.Windows.Forms.Label labelAuto;
    }
}
