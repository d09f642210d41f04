using System;
using System.Drawing;
using System.Runtime.InteropServices;

namespace DORVOLIO.Winforms;

public class DrawingUtils
{
    [DllImport("user32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
    public static extern nint GetDesktopWindow();

    [DllImport("user32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
    private static extern nint GetDCEx(nint hWnd, nint hrgnClip, int flags);

    [DllImport("user32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
    private static extern int ReleaseDC(nint hWnd, nint hDC);

    [DllImport("user32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
    internal static extern bool GetWindowRect(nint hWnd, ref Rectangle rect);

    [DllImport("user32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
    public static extern bool RedrawWindow(nint hwnd, ref Rectangle rcUpdate, nint hrgnUpdate, int flags);

    /// <summary>
    /// 全屏覆盖
    /// </summary>
    public void DrawingFullScreen()
    {
        //得到桌面窗口
        var hwnd = GetDesktopWindow();
        //得到桌面设备场景一层不做任何修改
        var Hdc = GetDCEx(hwnd, IntPtr.Zero, 0x1 | 0x2 | 0x400);
        // GetWindowRect writes left, top, right, bottom, so Width and Height receive right and
        // bottom. These equal the size because the desktop rectangle starts at 0,0.
        Rectangle wRect = default;
        //得到整个桌面的矩形
        GetWindowRect(hwnd, ref wRect);
        //创建一个Graphics
        var g = Graphics.FromHdc(Hdc);
        // 创建一个透明度为80的画刷对象
        var mybsh = new SolidBrush(Color.FromArgb(80, 0xff, 0xff, 0xff));
        //在桌面上面画一个不透明度为80的矩形
        g.FillRectangle(mybsh, wRect);
        // Painting goes straight onto the desktop, so the white layer (80 of 255, about 31%
        // opaque) stays until ClearFullScreen or another repaint.
        mybsh.Dispose();
        g.Dispose();
        ReleaseDC(hwnd, Hdc);
    }

    /// <summary>
    /// 清屏
    /// </summary>
    public void ClearFullScreen()
    {
        // Forces the desktop and its children to repaint, which erases what DrawingFullScreen
        // drew.
        var hwnd = GetDesktopWindow();
        // 获取桌面矩形
        Rectangle wRect = default;
        GetWindowRect(hwnd, ref wRect);
        //刷新桌面窗口
        RedrawWindow(hwnd, ref wRect, IntPtr.Zero, 0x1 | 0x04 | 0x80);
    }
}
