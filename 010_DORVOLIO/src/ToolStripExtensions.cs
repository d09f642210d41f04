using DORVOLIO.win;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DORVOLIO
{
    /// <summary>
    /// ToolStripButton拓展
    /// </summary>
    public static class ToolStripExtensions
    {
        /// <summary>
        /// The caption comes from FormExtensions.GetTitle and the name is "btn" + formname. Note
        /// that the title comes before the name in the overload below.
        /// </summary>
        public static void AddBtnFromNameAndHandler(this ToolStrip f, string formname, int? Width = null, int? Height = null, EventHandler eventHandler = null, Action<ToolStripButton> menuClick = null, string tag = null, Image image = null) => f.AddBtnAndHandler(FormExtensions.GetTitle(formname), "btn" + formname, Width, Height, eventHandler, menuClick, tag, image);

        /// <summary>
        /// Adds a button at the end of the strip, with its image above centred text.
        /// </summary>
        public static void AddBtnAndHandler(this ToolStrip f, string title, string name, int? Width = null, int? Height = null, EventHandler eventHandler = null, Action<ToolStripButton> menuClick = null, string tag = null, Image image = null)
        {
            var button = new ToolStripButton()
            {
                Text = title,
                Name = name,
                TextImageRelation = TextImageRelation.ImageAboveText,
                ImageAlign = System.Drawing.ContentAlignment.MiddleCenter,
                TextAlign = System.Drawing.ContentAlignment.MiddleCenter,
            };
            // Width and Height are applied only when supplied; otherwise the button keeps its
            // default size.
            if (Width != null)
            {
                button.Width = Width.Value;
            }
            if (Height != null)
            {
                button.Height = Height.Value;
            }
            if (tag != null)
            {
                button.Tag = tag;
            }
            // A null image leaves the button showing text only.
            if (image != null)
            {
                button.Image = image;
            }
            f.Items.Add(button);
            if (eventHandler != null)
            {
                button.Click += eventHandler;
            }
            // menuClick is a one-time set-up callback that runs after the button is on the strip.
            if (menuClick != null)
            {
                menuClick(button);
            }
        }
    }
}
