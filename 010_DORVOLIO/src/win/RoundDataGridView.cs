using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace DORVOLIO
{
    /// <summary>A DataGridView drawn with rounded corners (the report grids of 027's UcOrmDgvT).</summary>
    public class RoundDataGridView : DataGridView
    {
        /// <summary>The radius of the corners, in pixels.</summary>
        public int Radius { get; set; } = 8;

        protected override void OnSizeChanged(System.EventArgs e)
        {
            base.OnSizeChanged(e);
            if (Width <= 2 * Radius || Height <= 2 * Radius) return;
            using (var path = new GraphicsPath())
            {
                var d = 2 * Radius;
                path.AddArc(0, 0, d, d, 180, 90);
                path.AddArc(Width - d, 0, d, d, 270, 90);
                path.AddArc(Width - d, Height - d, d, d, 0, 90);
                path.AddArc(0, Height - d, d, d, 90, 90);
                path.CloseFigure();
                Region = new Region(path);
            }
        }
    }
}
