using System;
using System.Drawing;
using System.Runtime.InteropServices;

/// <summary>
/// 屏幕绘图
/// </summary>
namespace DORVOLIO.win.Util
{
    /// <summary>
    /// Draws straight onto the desktop window's device context. The overlay stays until the desktop
    /// repaints or ClearFullScreen runs.
    /// </summary>
    public class Drawing
    {
        [DllImport("user32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
        public static extern IntPtr GetDesktopWindow();

        /// <summary>
        /// 获取指定绘图缓存区域
        /// </summary>
        /// <param name="hWnd"></param>
        /// <param name="hrgnClip"></param>
        /// <param name="flags">绘图参数</param>
        /// <returns></returns>
        [DllImport("User32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
        static extern IntPtr GetDCEx(IntPtr hWnd, IntPtr hrgnClip, int flags);

        [DllImport("User32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
        private static extern int ReleaseDC(IntPtr hWnd, IntPtr hDC);

        /// <summary>
        /// 获取窗口矩形区域
        /// </summary>
        /// <param name="hWnd"></param>
        /// <param name="rect"></param>
        /// <returns></returns>
        [DllImport("User32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
        internal static extern bool GetWindowRect(IntPtr hWnd, ref Rectangle rect);


        /// <summary>
        /// 重新绘制窗口
        /// </summary>
        /// <param name="hwnd"></param>
        /// <param name="rcUpdate"></param>
        /// <param name="hrgnUpdate"></param>
        /// <param name="flags"></param>
        /// <returns></returns>
        [DllImport("User32.dll", ExactSpelling = true, CharSet = CharSet.Auto)]
        public static extern bool RedrawWindow(IntPtr hwnd, ref Rectangle rcUpdate, IntPtr hrgnUpdate, int flags);

        /// <summary>
        /// 窗体外围绘图
        /// </summary>
        public void DrawingFullScreen()
        {
            //获取桌面窗口的句柄
            IntPtr hWnd = GetDesktopWindow();
            //按指定的绘图参数给桌面窗口进行绘图
            IntPtr hDc = GetDCEx(hWnd, new IntPtr(0), 0x403);//0x403参数是窗口获得整个窗口的DC设备

            Rectangle screen_rect = new Rectangle();
            // Rectangle receives a native RECT, so Width holds the right edge and Height the
            // bottom edge. With the desktop at 0,0 these equal the size, for example 1920 and
            // 1080.
            GetWindowRect(hWnd, ref screen_rect);//获得桌面窗口的矩形区域

            Graphics g = Graphics.FromHdc(hDc);
            // White at alpha 80 of 255, about 31%, lightens the whole screen.
            SolidBrush drawBrush = new SolidBrush(Color.FromArgb(80, 255, 255, 255));
            g.FillRectangle(drawBrush, screen_rect);//对全桌面进行覆盖绘制一个窗体
            drawBrush.Dispose();
            g.Dispose();
            ReleaseDC(hWnd, hDc);
        }

        /// <summary>
        /// 清除全屏绘图
        /// </summary>
        public void ClearFullScreen()
        {
            IntPtr hWnd = GetDesktopWindow();
            Rectangle screen_rect = new Rectangle();
            GetWindowRect(hWnd, ref screen_rect);
            // Repainting the whole desktop rectangle wipes the overlay drawn by DrawingFullScreen.
            RedrawWindow(hWnd, ref screen_rect, IntPtr.Zero, 0x85);
        }
    }
}
