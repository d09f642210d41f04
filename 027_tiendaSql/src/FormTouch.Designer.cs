using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace tienda_Sql
{
    [DesignerGenerated()]
    public class FormTouch : Form
    {

        // Form 重写释放方法，以清理组件列表。
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        public FormTouch()
        {
            InitializeComponent();
        }

        // 组件设计器所必需的
        private System.ComponentModel.IContainer components;

        // 注意: 以下过程是 Windows 窗体设计器所必需的
        // 可以使用 Windows 窗体设计器修改它。
        // 不要使用代码编辑器修改它。

        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            Button13 = new System.Windows.Forms.Button();
            Button14 = new System.Windows.Forms.Button();
            Button15 = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Button5 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            Button7 = new System.Windows.Forms.Button();
            Button8 = new System.Windows.Forms.Button();
            Button9 = new System.Windows.Forms.Button();
            Button10 = new System.Windows.Forms.Button();
            Button11 = new System.Windows.Forms.Button();
            Button12 = new System.Windows.Forms.Button();

            FlowLayoutPanel1.SuspendLayout();
            SuspendLayout();
            // 
            // FlowLayoutPanel1
            // 
            FlowLayoutPanel1.Controls.Add(Button13);
            FlowLayoutPanel1.Controls.Add(Button14);
            FlowLayoutPanel1.Controls.Add(Button15);
            FlowLayoutPanel1.Controls.Add(Button1);
            FlowLayoutPanel1.Controls.Add(Button2);
            FlowLayoutPanel1.Controls.Add(Button3);
            FlowLayoutPanel1.Controls.Add(Button4);
            FlowLayoutPanel1.Controls.Add(Button5);
            FlowLayoutPanel1.Controls.Add(Button6);
            FlowLayoutPanel1.Controls.Add(Button7);
            FlowLayoutPanel1.Controls.Add(Button8);
            FlowLayoutPanel1.Controls.Add(Button9);
            FlowLayoutPanel1.Controls.Add(Button10);
            FlowLayoutPanel1.Controls.Add(Button11);
            FlowLayoutPanel1.Controls.Add(Button12);
            FlowLayoutPanel1.Dock = DockStyle.Fill;
            FlowLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            FlowLayoutPanel1.Size = new System.Drawing.Size(498, 316);
            FlowLayoutPanel1.TabIndex = 32;
            // 
            // Button13
            // 
            Button13.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button13.ImeMode = ImeMode.NoControl;
            Button13.Location = new System.Drawing.Point(3, 3);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(56, 40);
            Button13.TabIndex = 12;
            Button13.Text = "发票";
            Button13.UseVisualStyleBackColor = true;
            // 
            // Button14
            // 
            Button14.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button14.ImeMode = ImeMode.NoControl;
            Button14.Location = new System.Drawing.Point(65, 3);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(56, 40);
            Button14.TabIndex = 13;
            Button14.Text = "欠款";
            Button14.UseVisualStyleBackColor = true;
            // 
            // Button15
            // 
            Button15.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button15.ImeMode = ImeMode.NoControl;
            Button15.Location = new System.Drawing.Point(127, 3);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(56, 40);
            Button15.TabIndex = 14;
            Button15.Text = "礼品单";
            Button15.UseVisualStyleBackColor = true;
            // 
            // Button1
            // 
            Button1.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button1.Location = new System.Drawing.Point(189, 3);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(56, 40);
            Button1.TabIndex = 0;
            Button1.Text = "7";
            Button1.UseVisualStyleBackColor = true;
            // 
            // Button2
            // 
            Button2.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button2.ImeMode = ImeMode.NoControl;
            Button2.Location = new System.Drawing.Point(251, 3);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(56, 40);
            Button2.TabIndex = 1;
            Button2.Text = "8";
            Button2.UseVisualStyleBackColor = true;
            // 
            // Button3
            // 
            Button3.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button3.ImeMode = ImeMode.NoControl;
            Button3.Location = new System.Drawing.Point(313, 3);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(56, 40);
            Button3.TabIndex = 2;
            Button3.Text = "9";
            Button3.UseVisualStyleBackColor = true;
            // 
            // Button4
            // 
            Button4.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button4.ImeMode = ImeMode.NoControl;
            Button4.Location = new System.Drawing.Point(375, 3);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(56, 40);
            Button4.TabIndex = 3;
            Button4.Text = "4";
            Button4.UseVisualStyleBackColor = true;
            // 
            // Button5
            // 
            Button5.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button5.ImeMode = ImeMode.NoControl;
            Button5.Location = new System.Drawing.Point(437, 3);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(56, 40);
            Button5.TabIndex = 4;
            Button5.Text = "5";
            Button5.UseVisualStyleBackColor = true;
            // 
            // Button6
            // 
            Button6.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button6.ImeMode = ImeMode.NoControl;
            Button6.Location = new System.Drawing.Point(3, 49);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(56, 40);
            Button6.TabIndex = 5;
            Button6.Text = "6";
            Button6.UseVisualStyleBackColor = true;
            // 
            // Button7
            // 
            Button7.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button7.ImeMode = ImeMode.NoControl;
            Button7.Location = new System.Drawing.Point(65, 49);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(56, 40);
            Button7.TabIndex = 6;
            Button7.Text = "1";
            Button7.UseVisualStyleBackColor = true;
            // 
            // Button8
            // 
            Button8.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button8.ImeMode = ImeMode.NoControl;
            Button8.Location = new System.Drawing.Point(127, 49);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(56, 40);
            Button8.TabIndex = 7;
            Button8.Text = "2";
            Button8.UseVisualStyleBackColor = true;
            // 
            // Button9
            // 
            Button9.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button9.ImeMode = ImeMode.NoControl;
            Button9.Location = new System.Drawing.Point(189, 49);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(56, 40);
            Button9.TabIndex = 8;
            Button9.Text = "3";
            Button9.UseVisualStyleBackColor = true;
            // 
            // Button10
            // 
            Button10.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button10.ImeMode = ImeMode.NoControl;
            Button10.Location = new System.Drawing.Point(251, 49);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(56, 40);
            Button10.TabIndex = 9;
            Button10.Text = "*";
            Button10.UseVisualStyleBackColor = true;
            // 
            // Button11
            // 
            Button11.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button11.ImeMode = ImeMode.NoControl;
            Button11.Location = new System.Drawing.Point(313, 49);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(56, 40);
            Button11.TabIndex = 10;
            Button11.Text = "0";
            Button11.UseVisualStyleBackColor = true;
            // 
            // Button12
            // 
            Button12.Font = new System.Drawing.Font("Tahoma", 9.0f);
            Button12.ImeMode = ImeMode.NoControl;
            Button12.Location = new System.Drawing.Point(375, 49);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(56, 40);
            Button12.TabIndex = 11;
            Button12.Text = "+";
            Button12.UseVisualStyleBackColor = true;
            // 
            // FormPayTouch
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 12.0f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(498, 316);
            Controls.Add(FlowLayoutPanel1);
            Name = "FormPayTouch";
            Text = "FormPayTouch";
            FlowLayoutPanel1.ResumeLayout(false);
            ResumeLayout(false);

        }

        internal virtual System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1
        {
            get
            {
                return _FlowLayoutPanel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FlowLayoutPanel1 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button13
        {
            get
            {
                return _Button13;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button13 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button14
        {
            get
            {
                return _Button14;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button14 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button15
        {
            get
            {
                return _Button15;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button15 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button1
        {
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button1 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button2
        {
            get
            {
                return _Button2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button2 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button3
        {
            get
            {
                return _Button3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button3 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button4
        {
            get
            {
                return _Button4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button4 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button5
        {
            get
            {
                return _Button5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button5 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button6
        {
            get
            {
                return _Button6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button6 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button7
        {
            get
            {
                return _Button7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button7 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button8
        {
            get
            {
                return _Button8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button8 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button9
        {
            get
            {
                return _Button9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button9 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button10
        {
            get
            {
                return _Button10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button10 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button11
        {
            get
            {
                return _Button11;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button11 = value;
            }
        }

        internal virtual System.Windows.Forms.Button Button12
        {
            get
            {
                return _Button12;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button12 = value;
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.FlowLayoutPanel _FlowLayoutPanel1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button13;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button14;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button15;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button6;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button7;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button8;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button9;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button10;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button11;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button12;
    }
}
