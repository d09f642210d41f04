/*
 * Hides a TabControl's tab headers by fixing each tab's header size to zero width and one pixel
 * height.
 */
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class TabControlExtensions
    {
        public static void HideTabHeader(this TabControl f)
        {
            f.ItemSize = new System.Drawing.Size(0, 1);
            f.SizeMode = TabSizeMode.Fixed;
        }
    }
}
