// Stand-in for the few WPF types (System.Windows, System.Windows.Media, System.Windows.Controls) that the chart
// code of LiveCharts v0 names: WPF is not in Mono. Brushes are colours the WinForms charts draw with.
using System.Collections.Generic;

namespace System.Windows
{
    public struct Point
    {
        public Point(double x, double y)
        {
            X = x;
            Y = y;
        }

        public double X { get; set; }
        public double Y { get; set; }
    }
}

namespace System.Windows.Media
{
    public struct Color
    {
        public byte A { get; set; }
        public byte R { get; set; }
        public byte G { get; set; }
        public byte B { get; set; }

        public static Color FromRgb(byte r, byte g, byte b) => FromArgb(255, r, g, b);

        public static Color FromArgb(byte a, byte r, byte g, byte b) => new Color { A = a, R = r, G = g, B = b };

        internal static Color From(System.Drawing.Color c) => FromArgb(c.A, c.R, c.G, c.B);

        internal System.Drawing.Color ToDrawing() => System.Drawing.Color.FromArgb(A, R, G, B);
    }

    public static class Colors
    {
        public static Color Transparent => Color.FromArgb(0, 255, 255, 255);
    }

    public abstract class Brush
    {
        /// <summary>The colour the WinForms charts draw this brush with.</summary>
        internal abstract System.Drawing.Color DrawColor { get; }
    }

    public class SolidColorBrush : Brush
    {
        public SolidColorBrush(Color color) { Color = color; }

        public Color Color { get; set; }

        internal override System.Drawing.Color DrawColor => Color.ToDrawing();
    }

    public class GradientStop
    {
        public GradientStop(Color color, double offset)
        {
            Color = color;
            Offset = offset;
        }

        public Color Color { get; set; }
        public double Offset { get; set; }
    }

    public class GradientStopCollection : List<GradientStop> { }

    public class LinearGradientBrush : Brush
    {
        public Point StartPoint { get; set; }
        public Point EndPoint { get; set; }
        public GradientStopCollection GradientStops { get; set; } = new GradientStopCollection();

        internal override System.Drawing.Color DrawColor =>
            GradientStops.Count > 0 ? GradientStops[0].Color.ToDrawing() : System.Drawing.Color.DodgerBlue;
    }

    public static class Brushes
    {
        private static Brush Of(System.Drawing.Color c) => new SolidColorBrush(Color.From(c));

        public static Brush DodgerBlue => Of(System.Drawing.Color.DodgerBlue);
        public static Brush IndianRed => Of(System.Drawing.Color.IndianRed);
        public static Brush DarkOliveGreen => Of(System.Drawing.Color.DarkOliveGreen);
        public static Brush RoyalBlue => Of(System.Drawing.Color.RoyalBlue);
        public static Brush FloralWhite => Of(System.Drawing.Color.FloralWhite);
        public static Brush LavenderBlush => Of(System.Drawing.Color.LavenderBlush);
        public static Brush HotPink => Of(System.Drawing.Color.HotPink);
        public static Brush Gray => Of(System.Drawing.Color.Gray);
    }

    /// <summary>A point marker's shape; the charts draw every marker as a small square.</summary>
    public class Geometry
    {
        public string Data { get; private set; }

        public static Geometry Parse(string source) => new Geometry { Data = source };
    }
}

namespace System.Windows.Controls
{
    /// <summary>Named only in an alias by the chart code.</summary>
    public class UserControl { }
}

// The chart code imports these namespaces and uses nothing of them; a namespace needs a type to exist.
namespace System.Windows.Controls.Primitives
{
    public static class PrimitivesInfo { }
}

namespace System.Windows.Documents
{
    public static class DocumentsInfo { }
}

namespace System.Windows.Shapes
{
    public static class ShapesInfo { }
}
