// Stand-in for FontAwesome.Sharp (not served): the icon split button is a plain ToolStripSplitButton whose icon
// settings are kept and show nothing (a blank icon).
using System.Drawing;
using System.Windows.Forms;

namespace FontAwesome.Sharp
{
    public enum IconChar { None }

    public enum IconFont { Auto }

    public enum FlipOrientation { Normal }

    public class IconSplitButton : ToolStripSplitButton
    {
        public IconChar IconChar { get; set; }
        public IconFont IconFont { get; set; }
        public Color IconColor { get; set; }
        public int IconSize { get; set; }
        public FlipOrientation Flip { get; set; }
        public double Rotation { get; set; }
    }
}
