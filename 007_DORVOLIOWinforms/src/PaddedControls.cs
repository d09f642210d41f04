using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// A text box whose text starts PaddingLeft pixels in from its left edge.
    /// </summary>
    public class PaddedTextBox : TextBox
    {
        public int PaddingLeft { get; set; }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            PaddedControls.SetLeftMargin(Handle, PaddingLeft);
        }
    }

    /// <summary>
    /// A number box whose text starts PaddingLeft pixels in from its left edge.
    /// </summary>
    public class PaddedNumericUpDown : NumericUpDown
    {
        public int PaddingLeft { get; set; }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            if (Controls.Count > 1) PaddedControls.SetLeftMargin(Controls[1].Handle, PaddingLeft);
        }
    }

    internal static class PaddedControls
    {
        private const int EM_SETMARGINS = 0xD3;
        private const int EC_LEFTMARGIN = 0x1;

        [DllImport("user32.dll")]
        private static extern IntPtr SendMessage(IntPtr hWnd, int msg, IntPtr wParam, IntPtr lParam);

        /// <summary>The edit control's left margin; where there is no user32 (Mono on Linux) the text stays at the edge.</summary>
        public static void SetLeftMargin(IntPtr handle, int pixels)
        {
            try
            {
                SendMessage(handle, EM_SETMARGINS, (IntPtr)EC_LEFTMARGIN, (IntPtr)pixels);
            }
            catch (Exception e) when (e is DllNotFoundException || e is EntryPointNotFoundException)
            {
            }
        }
    }
}
