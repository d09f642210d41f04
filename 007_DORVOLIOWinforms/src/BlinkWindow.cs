using System.Runtime.InteropServices;

namespace DORVOLIO.Winforms;

/// <summary>
/// 用于任务栏图标闪烁
/// </summary>
public class BlinkWindow
{
    [DllImport("user32.dll")]
    public static extern bool FlashWindowEx(ref FLASHWINFO pwfi);

    [StructLayout(LayoutKind.Sequential)]
    public struct FLASHWINFO
    {
        public uint cbSize;
        public nint hwnd;
        public uint dwFlags;
        public uint uCount;
        public uint dwTimeout;
    }

    /// <summary>
    /// FlashWindows Types
    /// FLASHW_STOP 				停止闪烁
    /// FALSHW_CAPTION  		闪烁窗体标题
    /// FLASHW_TRAY				/闪烁任务栏
    /// FLASHW_ALL				闪烁窗体和任务栏
    /// FLASHW_PARAM1         
    /// FLASHW_PARAM2
    /// FLASHW_TIMER            定时闪烁
    /// FLASHW_TIMERNOFG 		闪烁直到窗口有焦点
    /// </summary>
    public enum flashType : uint
    {
        FLASHW_STOP = 0,
        FALSHW_CAPTION = 1,
        FLASHW_TRAY = 2,
        FLASHW_ALL = 3,
        FLASHW_PARAM1 = 4,
        FLASHW_PARAM2 = 12,
        FLASHW_TIMER = 6,
        FLASHW_TIMERNOFG = 14
    }

    /// <summary>
    /// 外部调用
    /// </summary>
    /// <param name="hWnd">窗体的句柄</param>
    public static bool FlashWindowEx(nint hWnd, flashType type)
    {
        FLASHWINFO fInfo = new();

        // Win32 requires cbSize to hold the size of the struct.
        fInfo.cbSize = System.Convert.ToUInt32(Marshal.SizeOf(fInfo));
        fInfo.hwnd = hWnd;
        fInfo.dwFlags = (uint)type;
        // Flashes once. A zero timeout uses the cursor blink rate.
        fInfo.uCount = 1;
        fInfo.dwTimeout = 0;
        return FlashWindowEx(ref fInfo);
    }
}
