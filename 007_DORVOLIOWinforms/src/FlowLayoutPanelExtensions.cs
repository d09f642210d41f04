/*
 * Adds white buttons of a given size to a FlowLayoutPanel, which positions them itself. Each
 * button gets an optional Click handler and is then handed to an optional callback. The name-based
 * overload names the button "btn" plus formname and takes its text from GetTitle(false).
 */
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class FlowLayoutPanelExtensions
    {
        public static void AddBtnFromNameAndHandler(this FlowLayoutPanel f, string formname, int Width = 100,
            int Height = 100, EventHandler eventHandler = null, Action<Button> menuClick = null,
            string tag = null)
        {
            f.AddBtnAndHandler(formname.GetTitle(false), "btn" + formname, Width, Height, eventHandler, menuClick, tag);
        }

        public static void AddBtnAndHandler(this FlowLayoutPanel f, string title, string name, int Width = 100,
            int Height = 100, EventHandler eventHandler = null, Action<Button> menuClick = null, string tag = null)
        {
            var sitem = new Button
            {
                BackColor = System.Drawing.Color.White,
                Width = Width,
                Height = Height,
                Text = title,
                Name = name,
            };
            // Tag is only set when a value is supplied.
            if (tag != null)
                sitem.Tag = tag;
            f.Controls.Add(sitem);
            if (eventHandler != null) sitem.Click += eventHandler;
            menuClick?.Invoke(sitem);
        }
    }
}
