using DORVOLIO.win;
using System;
using System.Windows.Forms;

namespace DORVOLIO
{
    /// <summary>
    /// FlowLayoutPanel拓展
    /// </summary>
    public static class FlowLayoutPanelExtensions
    {
        /// <summary>
        /// The caption comes from FormExtensions.GetTitle and the name is "btn" + formname. The
        /// overload below takes the title first and the name second.
        /// </summary>
        public static void AddBtnFromNameAndHandler(this FlowLayoutPanel f, string formname, int Width = 100, int Height = 100, EventHandler eventHandler = null, Action<Button> menuClick = null, string tag = null) => f.AddBtnAndHandler(FormExtensions.GetTitle(formname), "btn" + formname, Width, Height, eventHandler, menuClick,tag);
        /// <summary>
        /// Adds a white button of fixed size (100 by 100 unless given) at the end of the panel's
        /// flow.
        /// </summary>
        public static void AddBtnAndHandler(this FlowLayoutPanel f, string title, string name, int Width = 100, int Height = 100, EventHandler eventHandler = null, Action<Button> menuClick = null, string tag = null)
        {
            var button = new Button()
            {
                BackColor = System.Drawing.Color.White,
                Width = Width,
                Height = Height,
                Text = title,
                Name = name,
            };
            // Tag keeps its default value when no tag is passed.
            if (tag != null)
            {
                button.Tag = tag;
            }
            f.Controls.Add(button);
            if (eventHandler != null)
            {
                button.Click += eventHandler;
            }
            // menuClick is a one-time set-up callback that runs after the button is in the panel.
            // It is not a click handler.
            if (menuClick != null)
            {
                menuClick(button);
            }
        }
    }
}
