/*
 * Adds a menu item to a BindingNavigator's tool strip, either a new one built from a title and
 * click handler or one the caller supplies.
 */
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class BindingNavigatorExtensions
    {

        public static ToolStripMenuItem AddMenuItem(this BindingNavigator controlParent, string title, EventHandler eventHandler = null, ToolStripMenuItem menuTemp = null)
        {
            // A supplied menuTemp is added as it is, and title and eventHandler are then ignored.
            if (menuTemp == null)
            {
                menuTemp = new ToolStripMenuItem
                {
                    Name = $"menuItem_{Guid.NewGuid()}",
                    Text = title
                };

                if (eventHandler != null)
                    menuTemp.Click += eventHandler;
            }
            controlParent.Items.Add(menuTemp);
            return menuTemp;
        }

    }
}
