using System.Drawing;
using System.Windows.Forms;

namespace DORVOLIO.win.Util
{
    /// <summary>
    /// A borderless floating window that the user drags by any control handed to CtrlAddHandler.
    /// </summary>
    public class MoveWindow : Form
    {
        private Point pointStart;

        /// <summary>
        /// 需要增加移动鼠标的控件
        /// </summary>
        public void CtrlAddHandler(Control ctrl)
        {
            ctrl.MouseDown += Ctrl_MouseDown;
            ctrl.MouseMove += Ctrl_MouseMove;
            ctrl.MouseUp += Ctrl_MouseUp;
        }

        private void Ctrl_MouseDown(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Left) pointStart = new Point(e.X + 1, e.Y + 1);
        }

        private void Ctrl_MouseMove(object sender, MouseEventArgs e)
        {
            // pointStart holds the press point plus one, so an empty point means no drag.
            if (pointStart.IsEmpty) return;
            Location = new Point(Location.X + e.X + 1 - pointStart.X, Location.Y + e.Y + 1 - pointStart.Y);
        }

        private void Ctrl_MouseUp(object sender, MouseEventArgs e)
        {
            pointStart = Point.Empty;
        }
    }
}
