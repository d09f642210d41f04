// Stand-in for the toasts of Rookie.Component (not served): OptionToast carries a message to show, and a Toast is a
// small borderless window at the bottom right of its form that closes itself after its duration (or on a click).
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Rookie.Component
{
    public enum AlertType { Default, Info, Success, Warning, Error, Failure }

    public enum AlertDuration { Default, Short, Normal, Medium, Long, LongerActionButton, Keep, KeepOpen, Never, NeverHide }

    /// <summary>What a toast shows, as sent on the program's message bus.</summary>
    public class OptionToast
    {
        public OptionToast(string message, Form form = null, AlertType type = AlertType.Default, AlertDuration duration = AlertDuration.Default)
        {
            Message = message;
            this.form = form;
            alertType = type;
            this.duration = duration;
        }

        public string Message { get; set; }
        public Form form { get; set; }
        public AlertType alertType { get; set; }
        public AlertDuration duration { get; set; }
    }

    /// <summary>Shows itself when made.</summary>
    public class Toast : Form
    {
        private readonly Timer timer = new Timer();

        public Toast(string message, AlertType type = AlertType.Default, Form form = null, AlertDuration duration = AlertDuration.Default)
        {
            FormBorderStyle = FormBorderStyle.None;
            ShowInTaskbar = false;
            TopMost = true;
            StartPosition = FormStartPosition.Manual;
            BackColor = ColorOf(type);
            var label = new Label { Text = message ?? "", Dock = DockStyle.Fill, ForeColor = Color.White, TextAlign = ContentAlignment.MiddleCenter, Padding = new Padding(8) };
            label.Click += (s, e) => Close();
            Controls.Add(label);
            Size = new Size(320, 70);
            var owner = form != null && !form.IsDisposed && form.Visible ? form : null;
            var area = owner?.Bounds ?? Screen.PrimaryScreen.WorkingArea;
            Location = new Point(area.Right - Width - 16, area.Bottom - Height - 16);
            int ms = MillisecondsOf(duration);
            if (ms > 0)
            {
                timer.Interval = ms;
                timer.Tick += (s, e) => Close();
                timer.Start();
            }
            FormClosed += (s, e) => timer.Dispose();
            if (owner != null) Show(owner); else Show();
        }

        private static Color ColorOf(AlertType type)
        {
            switch (type)
            {
                case AlertType.Success: return Color.SeaGreen;
                case AlertType.Warning: return Color.DarkOrange;
                case AlertType.Error:
                case AlertType.Failure: return Color.Firebrick;
                default: return Color.SteelBlue;
            }
        }

        /// <summary>How long a toast stays; 0 for one that stays until clicked.</summary>
        private static int MillisecondsOf(AlertDuration duration)
        {
            switch (duration)
            {
                case AlertDuration.Short: return 2000;
                case AlertDuration.Medium: return 4000;
                case AlertDuration.Long: return 6000;
                case AlertDuration.LongerActionButton: return 10000;
                case AlertDuration.Keep:
                case AlertDuration.KeepOpen:
                case AlertDuration.Never:
                case AlertDuration.NeverHide: return 0;
                default: return 3000;
            }
        }
    }
}
