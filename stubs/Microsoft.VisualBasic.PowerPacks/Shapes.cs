// Stand-in for the shapes of Microsoft.VisualBasic.PowerPacks (not to be had): a ShapeContainer holds line and
// rectangle shapes and draws them over its (transparent) background.
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
    public abstract class Shape
    {
        public string Name { get; set; }
        public bool Visible { get; set; } = true;
        public Color BorderColor { get; set; } = SystemColors.WindowText;
        public int BorderWidth { get; set; } = 1;

        internal abstract void Draw(Graphics g);
    }

    public class LineShape : Shape
    {
        public int X1 { get; set; }
        public int Y1 { get; set; }
        public int X2 { get; set; }
        public int Y2 { get; set; }

        internal override void Draw(Graphics g)
        {
            using (var pen = new Pen(BorderColor, BorderWidth)) g.DrawLine(pen, X1, Y1, X2, Y2);
        }
    }

    public class RectangleShape : Shape
    {
        public Point Location { get; set; }
        public Size Size { get; set; } = new Size(75, 23);

        internal override void Draw(Graphics g)
        {
            using (var pen = new Pen(BorderColor, BorderWidth)) g.DrawRectangle(pen, new Rectangle(Location, Size));
        }
    }

    public class ShapeCollection : List<Shape> { }

    public class ShapeContainer : UserControl
    {
        public ShapeContainer()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            BackColor = Color.Transparent;
        }

        public ShapeCollection Shapes { get; } = new ShapeCollection();

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var shape in Shapes)
                if (shape.Visible) shape.Draw(e.Graphics);
        }
    }
}
