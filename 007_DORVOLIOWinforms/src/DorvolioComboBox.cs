/*
 * Draws a drop-down-list combo box with rounded corners, a custom border and arrow, and a fixed
 * height. The constructor switches to owner-drawn fixed items in DropDownList mode. Item rows are
 * drawn in OnDrawItem, while the closed box is repainted in WndProc after the base control handles
 * each WM_PAINT. CustomHeight stores the height, and SetBoundsCore forces every bounds change to
 * that value. When AutoAdjustDropDownWidth is on, each opening of the list resizes it to the
 * widest item text and the item count, and DisplayTextFont, when set, replaces Font for both
 * drawing and measuring.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace DORVOLIO.Winforms;
public class DorvolioComboBox : ComboBox
{
    // 修改后的 _customHeight 初始化值
    private int _customHeight = 32;
    private int _borderRadius = 5;
    private Color _borderColor = Color.SteelBlue;
    private Color _arrowColor = Color.Gray;
    /// <summary>
    /// WndProc draws the custom look only after the base control has handled this message.
    /// </summary>
    private const int WM_PAINT = 0xF;

    
    [Category("圆角外观")]
    public int BorderRadius
    {
        get => _borderRadius;
        set
        {
            _borderRadius = value;
            // Invalidate asks for a repaint so the new radius shows at once; the colour and font
            // setters below do the same.
            Invalidate();
        }
    }

    [Category("圆角外观")]
    public Color BorderColor
    {
        get => _borderColor;
        set
        {
            _borderColor = value;
            Invalidate();
        }
    }

    [Category("圆角外观")]
    public Color ArrowColor
    {
        get => _arrowColor;
        set
        {
            _arrowColor = value;
            Invalidate();
        }
    }

    [Category("圆角外观")]
    [Description("设置控件的自定义高度。")]
    public int CustomHeight
    {
        get => _customHeight;
        set
        {
            // Zero or negative values are ignored and the previous height stays.
            if (value > 0)
            {
                // This must be stored before Height is set, because setting Height goes through
                // SetBoundsCore, which replaces any requested height with _customHeight.
                _customHeight = value;
                Height = value;
                ItemHeight = value;
                Invalidate();
            }
        }
    }

    [DefaultValue(true)]
    [Category("圆角外观")]
    public bool AutoAdjustDropDownWidth { get; set; } = true;

    [Category("圆角外观")]
    [Description("获取或设置用于显示文本的字体。如果未设置，则使用控件的默认字体。")]
    [DefaultValue(null)]
    public Font DisplayTextFont
    {
        get => _displayTextFont;
        set
        {
            _displayTextFont = value;
            Invalidate();
        }
    }
    private Font _displayTextFont = null;

    public DorvolioComboBox()
    {
        DrawMode = DrawMode.OwnerDrawFixed;
        DropDownStyle = ComboBoxStyle.DropDownList;
        // Item rows are at least 32 pixels high, or taller if the default Height is larger.
        ItemHeight = Math.Max(_customHeight, Height); // 修改后的初始化逻辑
        FlatStyle = FlatStyle.Flat;
    }

    protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
    {
        // The requested height is discarded. The control always uses CustomHeight.
        height = _customHeight; // 修改后的高度计算
        base.SetBoundsCore(x, y, width, height, specified);
    }

    protected override void OnDrawItem(DrawItemEventArgs e)
    {
        // A negative index means there is no item to draw, as with an empty list, so the base
        // handles it.
        if (e.Index < 0)
        {
            base.OnDrawItem(e);
            return;
        }

        e.DrawBackground();
        string? text = GetItemText(Items[e.Index]);
        Font? font = _displayTextFont ?? Font; // 新增1：使用 DisplayTextFont
        // Selected rows use the system highlight text colour so the text contrasts with the
        // highlight background painted by DrawBackground.
        Color textColor = (e.State & DrawItemState.Selected) == DrawItemState.Selected
            ? SystemColors.HighlightText
            : ForeColor;

        const TextFormatFlags flags = TextFormatFlags.VerticalCenter | TextFormatFlags.NoPadding;

        // Text starts 2 pixels in from the row's left edge and is centred vertically.
        Rectangle textBounds = new Rectangle(e.Bounds.Left + 2, e.Bounds.Top, e.Bounds.Width - 2, e.Bounds.Height);

        TextRenderer.DrawText(e.Graphics, text, font, textBounds, textColor, flags); // 新增2：使用自定义字体绘制
        e.DrawFocusRectangle();
    }

    protected override void OnDropDown(EventArgs e)
    {
        base.OnDropDown(e);
        // The list is resized on every opening, so items added since the last opening are measured
        // too.
        if (AutoAdjustDropDownWidth)
            AdjustDropDownWidth();
    }

    private void AdjustDropDownWidth()
    {
        int maxWidth = 0;
        Font font = _displayTextFont ?? Font; // 新增3：计算宽度使用 DisplayTextFont

        foreach (var item in Items)
        {
            string text = GetItemText(item);
            int itemWidth = TextRenderer.MeasureText(text, font).Width; // 新增4：使用自定义字体

            if (itemWidth > maxWidth)
                maxWidth = itemWidth;
      
        }

        // The width is the widest measured text plus 45 pixels, so a widest item of 120 pixels
        // gives a 165-pixel list.
        DropDownWidth = (int)(maxWidth + 45); // 美化宽度增加45像素

        if (Items.Count > 0)
        {
            // The height is rows times item height plus 4, capped at the working-area height of
            // the control's screen; for example, 5 items at 32 pixels give 164.
            var newDropDownHeight = Items.Count * ItemHeight + 4;
            var screen = Screen.FromControl(this);
            var workingArea = screen.WorkingArea;
            DropDownHeight = Math.Min(newDropDownHeight, workingArea.Height);
        }

    }

    protected override void WndProc(ref Message m)
    {
        // The base paints first, and everything below draws over that result on the same window.
        base.WndProc(ref m);

        if (m.Msg == WM_PAINT && DropDownStyle == ComboBoxStyle.DropDownList)
        {
            using (Graphics g = Graphics.FromHwnd(Handle))
            {
                g.SmoothingMode = SmoothingMode.AntiAlias;

                // A disabled control fills with the system control colour instead of BackColor.
                using (SolidBrush brush = new(Enabled ? BackColor : SystemColors.Control))
                {
                    // Clearing to the parent's colour lets the corners outside the rounded fill
                    // blend with the parent.
                    g.Clear(Parent.BackColor);
                    using var path = GetRoundedPath(ClientRectangle, _borderRadius);
                    g.FillPath(brush, path);
                }

                using (Pen pen = new(_borderColor, 1))
                {
                    // Width - 1 and Height - 1 keep the 1-pixel border inside the client area, so
                    // the right and bottom edges are not clipped.
                    using var path = GetRoundedPath(new Rectangle(0, 0, Width - 1, Height - 1), _borderRadius);
                    g.DrawPath(pen, path);
                }

                // 绘制选中项文本
                if (SelectedIndex != -1)
                {
                    Font font = _displayTextFont ?? Font; // 新增7：按钮使用 DisplayTextFont
                    TextFormatFlags flags = TextFormatFlags.VerticalCenter;
                    // The text area leaves 30 pixels free at the right for the arrow and starts 5
                    // pixels past the left padding.
                    Rectangle textBounds = new Rectangle(Padding.Left + 5, Padding.Top, Width - 30 - Padding.Left - Padding.Right, Height - Padding.Top - Padding.Bottom);

                    TextRenderer.DrawText(g, Text, font, textBounds, ForeColor, flags); // 新增8：按钮文字使用自定义字体
                }

                // 绘制下拉箭头
                Rectangle arrowRect = new Rectangle(Width - 20, 0, 20, Height);
                using (GraphicsPath path = new GraphicsPath())
                {
                    // The arrow is a downward triangle, 10 wide and 6 tall, centred in the
                    // right-hand 20-pixel strip. With Height 32, its top edge sits at y 13 and
                    // starts 5 pixels into the strip.
                    int centerX = arrowRect.X + (arrowRect.Width - 10) / 2;
                    int centerY = arrowRect.Y + (arrowRect.Height - 6) / 2;
                    path.AddLine(centerX, centerY, centerX + 10, centerY);
                    path.AddLine(centerX + 10, centerY, centerX + 5, centerY + 6);
                    path.CloseFigure();

                    using (SolidBrush brush = new(_arrowColor))
                    {
                        g.FillPath(brush, path);
                    }
                }
            }
        }
    }

    private static GraphicsPath GetRoundedPath(Rectangle bounds, int radius)
    {
        GraphicsPath path = new GraphicsPath();

        // A radius of zero or less yields a plain rectangle.
        if (radius <= 0)
        {
            path.AddRectangle(bounds); // 直角情况
            return path;
        }

        // Each corner is a quarter arc inside a square of side 2 × radius placed at that corner,
        // so radius 5 gives 10-by-10 squares. The arcs run clockwise from 180° at top-left, and
        // CloseFigure joins them with straight edges.
        int diameter = radius * 2;
        Size size = new Size(diameter, diameter);
        Rectangle arc = new Rectangle(bounds.Location, size);

        // 左上角
        path.AddArc(arc, 180, 90);

        // 右上角
        arc.X = bounds.Right - diameter;
        path.AddArc(arc, 270, 90);

        // 右下角
        arc.Y = bounds.Bottom - diameter;
        path.AddArc(arc, 0, 90);

        // 左下角
        arc.X = bounds.Left;
        path.AddArc(arc, 90, 90);

        path.CloseFigure(); // 关闭路径
        return path;
    }
}
