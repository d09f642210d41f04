/*
 * Shows a borderless, always-on-top, 90% opaque on-screen keyboard form hosting a UcKeyboard, and
 * adds a helper that gives the display scale relative to 96 DPI. The constructor reads the
 * designer aspect ratio, picks a width from the primary screen width against DPI-scaled
 * thresholds, derives the height, and docks the form to the bottom of the working area. A
 * background task waits until the keyboard control has a handle, then on the UI thread passes each
 * FlowLayoutPanel inside it to CtrlAddHandler. Pressing the "×" key closes the form.
 */
using DORVOLIO;
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Threading.Tasks;

public static class FormExtensions
{
    /// <summary>
    /// Returns horizontal DPI divided by 96, so 96 DPI gives 1.0 and 144 DPI gives 1.5; the
    /// Graphics object is disposed right after reading.
    /// </summary>
    public static float GetDisplayScaleFactor2(this Control f)
    {
        float dpiX, dpiY;
        using (Graphics graphics = f.CreateGraphics())
        {
            dpiX = graphics.DpiX;
            dpiY = graphics.DpiY;
        }
        return dpiX / 96f;


    }

}
namespace DORVOLIO.TouchScreen
{
    public class FormKeyboard : MoveWindowKeyboard
    {
        UcKeyboard ucKeyboard1;
        const int WS_EX_NOACTIVATE = 0x08000000;

        public FormKeyboard()
        {
            InitializeComponent();
            ucKeyboard1.Press += (v) =>
            {
                if (v == "×")
                    this.Close();
            };
            // Taken from the designer size 584x182 before Width changes, so Height can keep that
            // proportion.
            double hRatio = (double)Height / Width;
            // Example at scale 1.25 on a 1920-pixel screen: 1920 > 1625, so Width is 960. At scale
            // 1.0 on a 1280-pixel screen, 1280 ≥ 1024, so Width is 1000.
            if (Screen.PrimaryScreen?.Bounds.Width > global::FormExtensions.GetDisplayScaleFactor2(this) * 1300)
            {
                Width = Screen.PrimaryScreen.Bounds.Width/2;
            }
            else
            {
                if (Screen.PrimaryScreen?.Bounds.Width >= global::FormExtensions.GetDisplayScaleFactor2(this) * 1024)
                {
                    Width = Convert.ToInt32(global::FormExtensions.GetDisplayScaleFactor2(this) * 1000);
                }
                else
                {
                   Width = Convert.ToInt32(global::FormExtensions.GetDisplayScaleFactor2(this) * 800);
                }
            }
            
            Height = Convert.ToInt32(Width * hRatio);
            // Puts the bottom edge at the working-area height and the left edge a fifth of the
            // free width in.
            if (Screen.PrimaryScreen != null) Top = Screen.PrimaryScreen.WorkingArea.Height - Height;
            if (Screen.PrimaryScreen != null) Left = (Screen.PrimaryScreen.WorkingArea.Width - Width) / 5;

            // The child handle may not exist yet in the constructor, so this polls every 100 ms;
            // Invoke then runs the wiring on the UI thread.
            _ = Task.Run(async () =>
             {
                 while (!ucKeyboard1.IsHandleCreated) await Task.Delay(100);
                 this.Invoke(new Action(() =>
                 {
                     foreach (var ctrl in ucKeyboard1.Controls)
                     {
                         if (ctrl is FlowLayoutPanel pnl)
                         {
                             CtrlAddHandler(pnl);
                         }
                     }
                 }));
             });
        }

        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormKeyboard));
            this.ucKeyboard1 = new DORVOLIO.TouchScreen.UcKeyboard();
            this.SuspendLayout();
            // 
            // ucKeyboard1
            // 
            this.ucKeyboard1.AddInputLine = false;
            this.ucKeyboard1.AddNumPad = false;
            this.ucKeyboard1.BtnCount = 20;
            this.ucKeyboard1.BtnPadding = 3;
            this.ucKeyboard1.BtnWidth = 30;
            this.ucKeyboard1.Caps = false;
            this.ucKeyboard1.DefautfontSize = 13F;
            this.ucKeyboard1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ucKeyboard1.Focus_Ctrl = null;
            this.ucKeyboard1.IsPassword = false;
            this.ucKeyboard1.Location = new System.Drawing.Point(0, 0);
            this.ucKeyboard1.Name = "ucKeyboard1";
            this.ucKeyboard1.Size = new System.Drawing.Size(584, 182);
            this.ucKeyboard1.TabIndex = 0;
            // 
            // FormKeyboard
            // 
            this.ClientSize = new System.Drawing.Size(584, 182);
            this.Controls.Add(this.ucKeyboard1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            System.Drawing.Icon icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            if (icon != null)
                this.Icon = icon;
            this.Name = "FormKeyboard";
            this.Opacity = 0.9D;
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.TopMost = true;
            this.ResumeLayout(false);
        }

        protected override CreateParams CreateParams
        {
            get
            {
                CreateParams cp = base.CreateParams;
                // WS_EX_NOACTIVATE keeps clicks from activating this window, so keyboard focus
                // stays in the window being typed into.
                cp.ExStyle |= WS_EX_NOACTIVATE;
                return cp;
            }
        }

        private void ukKeyboard1_Press(string v)
        {
            if (v == "×")
                Close();
        }


        async Task InitKb()
        {
            while (!ucKeyboard1.IsHandleCreated) await Task.Delay(100);

            Invoke(new Action(() =>
            {
                foreach (var ctrl in ucKeyboard1.Controls)
                {
                    if (ctrl is FlowLayoutPanel pnl)
                    {
                        CtrlAddHandler(pnl);
                    }
                }
            }));
        }
    }
}
