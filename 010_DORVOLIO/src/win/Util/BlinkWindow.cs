using System;
using System.Runtime.InteropServices;

/// <summary>
/// 闪烁窗口
/// </summary>
namespace DORVOLIO.win.Util
{
    public class BlinkWindow
    {
        /// <summary>
        /// Field order and sizes must match the native FLASHWINFO struct.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, CharSet = CharSet.Unicode)]
        public struct FLASHWINFO
        {
            /// <summary>
            /// Must hold the marshalled size of the struct, which is filled in from Marshal.SizeOf.
            /// </summary>
            public uint cbSize;
            public IntPtr hwnd;
            public uint dwFlags;
            public uint uCount;
            public uint dwTimeout;
        }

        //定义枚举类型，用于表示闪烁选项
        public enum flashType : uint
        {
            FLASHW_STOP = 0, //停止闪烁
            FALSHW_CAPTION = 1, //只闪烁标题
            FLASHW_TRAY = 2, //任务栏按钮闪烁
            FLASHW_ALL = 3, //标题和任务栏全部闪烁
            FLASHW_PARAM1 = 4,
            FLASHW_PARAM2 = 12,
            FLASHW_TIMER = 6,
            FLASHW_TIMERNOFG = 14,

        }
        /// <summary>
        /// 托盘图标闪烁函数
        /// </summary>
        /// <param name="pwfi">闪烁参数</param>
        /// <returns></returns>
        [DllImport("user32.dll")]
        public static extern bool FlashWindowEx(ref FLASHWINFO pwfi);

        /// <summary>
        /// 托盘图标闪烁
        /// </summary>
        /// <param name="hWnd">句柄</param>
        /// <param name="type">闪烁选项</param>
        /// <returns></returns>
        public static bool FlashWindowEx(IntPtr hWnd, flashType type)
        {
            // Flashes the window once, using the flags passed in type.
            FLASHWINFO flashInfo = new FLASHWINFO();
            //设置结构参数
            flashInfo.cbSize = Convert.ToUInt32(Marshal.SizeOf(flashInfo));

            flashInfo.hwnd = hWnd;
            flashInfo.dwFlags = (uint)type;

            flashInfo.uCount = 1;

            //窗口闪烁的频度，以毫秒为单位, 如果为0则为默认图标的闪烁频度
            flashInfo.dwTimeout = 0;

            // The return value reports whether the window was active before the call, not whether
            // flashing succeeded.
            try
            {
                return FlashWindowEx(ref flashInfo);
            }
            catch (Exception e) when (e is DllNotFoundException || e is EntryPointNotFoundException)
            {
                // No user32 (Mono on Linux): there is no taskbar button to flash.
                return false;
            }

        }



    }
}
