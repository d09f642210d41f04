using System.Windows.Forms;

namespace DORVOLIO
{
    public static class TabControlExtensions
    {
        /// <summary>
        /// Fixed mode makes the zero width in ItemSize apply to every tab, and with a height of 1
        /// the headers all but vanish.
        /// </summary>
        public static void HideTabHeader(this TabControl f)
        {
            //透明
            f.ItemSize = new System.Drawing.Size(0, 1);
            f.SizeMode = TabSizeMode.Fixed;
        }
    }
}
