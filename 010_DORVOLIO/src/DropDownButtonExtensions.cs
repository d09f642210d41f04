using System;
using System.Windows.Forms;

namespace DORVOLIO
{
    /// <summary>
    /// The same menu helpers for a toolbar drop-down button. These never switch threads.
    /// </summary>
    public static class DropDownButtonExtensions
    {
        public static void AddMenuSeparator(this ToolStripDropDownButton f)
        {
            f.DropDownItems.Add(new ToolStripSeparator());
        }
        /// <summary>
        /// An index of -1 appends and any other index inserts. menuClick runs once, after the item
        /// is attached.
        /// </summary>
        public static void AddMenuAndHandler(this ToolStripDropDownButton f, ToolStripMenuItem s, EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null)
        {
            if (index == -1)
            {
                f.DropDownItems.Add(s);
            }
            else
            {
                f.DropDownItems.Insert(index, s);
            }
            if (eventHandler != null)
            {
                s.Click += eventHandler;
            }
            if (menuClick != null)
            {
                menuClick(s);
            }
        }
    }
}
