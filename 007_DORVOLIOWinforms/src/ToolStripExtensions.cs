/*
 * Adds a ToolStripButton, with its image above centered text, to a ToolStrip. Width, height, tag
 * and image are applied only when given. The button then gets an optional Click handler and is
 * passed to an optional callback. The name-based overload names it "btn" plus formname and takes
 * its text from GetTitle(false).
 */
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class ToolStripExtensions
    {
        public static void AddBtnFromNameAndHandler(this ToolStrip f, string formname, int? Width = null,
            int? Height = null, EventHandler eventHandler = null, Action<ToolStripButton> menuClick = null,
            string tag = null, System.Drawing.Image image = null)
        {
            f.AddBtnAndHandler(formname.GetTitle(false), "btn" + formname, Width, Height, eventHandler, menuClick, tag,
                image);
        }

        public static void AddBtnAndHandler(this ToolStrip f, string title, string name, int? Width = null,
            int? Height = null, EventHandler eventHandler = null, Action<ToolStripButton> menuClick = null,
            string tag = null, System.Drawing.Image image = null)
        {
            var sitem = new ToolStripButton
            {
                Text = title,
                Name = name,
                TextImageRelation = TextImageRelation.ImageAboveText,
                ImageAlign = System.Drawing.ContentAlignment.MiddleCenter,
                TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            };
            // A null Width or Height leaves the button's default size in place.
            if (Width.HasValue)
                sitem.Width = Width.Value;
            if (Height.HasValue)
                sitem.Height = Height.Value;
            if (tag != null)
                sitem.Tag = tag;
            if (image != null)
                sitem.Image = image;
            f.Items.Add(sitem);
            if (eventHandler != null) sitem.Click += eventHandler;
            menuClick?.Invoke(sitem);
        }
    }
}
