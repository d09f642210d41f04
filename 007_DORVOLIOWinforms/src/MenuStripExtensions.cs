/*
 * Helpers that add a MenuStrip to a control collection and add top-level or nested menu items.
 * Each new item gets a name that includes a new Guid, so names do not repeat. When an existing
 * strip or item is passed in, it is added as it is, and the title, handler, enable flag and tag
 * are ignored. Also defines a menu item type that can take part in Windows Forms data binding.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class MenuStripExtensions
    {
        public static MenuStrip AddMenuControl(this Control.ControlCollection controlParent, MenuStrip menuStripTemp = null)
        {
            if (menuStripTemp == null)
            {
                menuStripTemp = new MenuStrip
                {
                    Name = $"menuStrip_{Guid.NewGuid()}",
                    Dock = DockStyle.Top,
                };
            }

            controlParent.Add(menuStripTemp);
            // Moves the strip to the front of the z-order, which also changes where it is placed
            // among docked siblings.
            menuStripTemp.BringToFront();
            return menuStripTemp;
        }
        public static ToolStripMenuItem AddMenuItem(this MenuStrip controlParent, string title,
            EventHandler eventHandler = null, ToolStripMenuItem menuTemp = null, bool enable = true)
        {
            if (menuTemp == null)
            {
                menuTemp = new ToolStripMenuItem
                {
                    Name = $"menuItem_{Guid.NewGuid()}",
                    Text = title,
                };
                if (eventHandler != null) menuTemp.Click += eventHandler;
                menuTemp.Enabled = enable;
            }
            controlParent.Items.Add(menuTemp);
            return menuTemp;
        }

        public static ToolStripMenuItem AddSubMenuItem(this ToolStripMenuItem controlParent, string title,
            EventHandler eventHandler = null, ToolStripMenuItem menuTemp = null, bool enable = true,
            string tag = null)
        {
            if (menuTemp == null)
            {
                menuTemp = new ToolStripMenuItem
                {
                    Name = $"menuItem_{Guid.NewGuid()}",
                    Text = title,
                    Tag = tag
                };
                if (eventHandler != null) menuTemp.Click += eventHandler;
                menuTemp.Enabled = enable;
            }
            controlParent.DropDownItems.Add(menuTemp);
            return menuTemp;
        }
        /// <summary>
        /// Implements IBindableComponent so a menu item's properties can be bound through
        /// DataBindings, the same way a control's can.
        /// </summary>
        public class BindableToolStripMenuItem : ToolStripMenuItem, IBindableComponent
        {
            private BindingContext m_bindingContext;
            private ControlBindingsCollection m_dataBindings;

            [Browsable(false)]
            public BindingContext BindingContext
            {
                get
                {
                    // Created lazily and owned by the item rather than taken from the form.
                    // Setting it to null makes the next read create a fresh one.
                    if (m_bindingContext == null)
                    {
                        m_bindingContext = new BindingContext();
                    }

                    return m_bindingContext;
                }
                set { m_bindingContext = value; }
            }

            [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
            public ControlBindingsCollection DataBindings
            {
                get
                {
                    if (m_dataBindings == null)
                    {
                        // The collection is bound to this item and is created on first access.
                        m_dataBindings = new ControlBindingsCollection(this);
                    }

                    return m_dataBindings;
                }
            }
        }
    }
}
