using System;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Threading;



namespace DORVOLIO.Ultis
{
    public class PublicUlti
    {
        #region Win暗黑模式
        //当前应用是否开启暗黑模式： Windows10 从17763版本开始支持应用开启暗黑模式
        //判定系统开启暗黑模式： Windows10 从18985版本开始支持系统开启暗黑模式
        //Windows10的版本号打印： Environment.OSVersion.Version.Build

        private const int DWMWA_USE_IMMERSIVE_DARK_MODE_BEFORE_20H1 = 19;
        /// <summary>
        /// Builds from 18985 use attribute 20 for dark mode; earlier builds use 19.
        /// </summary>
        private const int DWMWA_USE_IMMERSIVE_DARK_MODE = 20;

        [DllImport("dwmapi.dll")]
        private static extern int DwmSetWindowAttribute(IntPtr hwnd,
                                                        int attr,
                                                        ref int attrValue,
                                                        int attrSize);

        /// <summary>
        /// PreserveSig = false turns a failing HRESULT into an exception, which GetWinColor
        /// catches.
        /// </summary>
        [DllImport("dwmapi.dll", PreserveSig = false)]
        public static extern void DwmGetColorizationColor(out int pcrColorization, out bool pfOpaqueBlend);
        #endregion

        /// <summary>
        /// 语言判断
        /// </summary>
        /// <returns></returns>
        public static bool IsES()
        {
            // Matches only "es-ES" exactly; other Spanish cultures such as es-MX return false.
            return Thread.CurrentThread.CurrentUICulture.Name == "es-ES";
        }
        /// <summary>
        /// 语言判断
        /// </summary>
        /// <returns></returns>
        public static string IfES(string es, string chn)
        {
            // Returns es for the es-ES UI culture and chn for any other culture.
            return Thread.CurrentThread.CurrentUICulture.Name == "es-ES" ? es : chn;
        }
        /// <summary>
        /// 灰度值(0--1)
        /// </summary>
        /// <param name="color"></param>
        /// <returns></returns>
        public static double GetGrayLevel(Color color)
        {
            // Weighted brightness from 0 to 1. White gives 1.0, pure red 0.299 and pure green
            // 0.587.
            return (0.299 * color.R + 0.587 * color.G + 0.114 * color.B) / 255;
        }
        /// <summary>
        /// 反转前景色
        /// </summary>
        /// <param name="grayLevel"></param>
        /// <returns></returns>
        public static Color GetReverseForegroundColor(double grayLevel) => grayLevel > 0.5 ? Color.Black : Color.White;
        /// <summary>
        /// Black is chosen only above 0.5. Grey (128,128,128) gives 0.502 and black; exactly 0.5
        /// gives white.
        /// </summary>
        public static Color GetReverseForegroundColor(Color color) => GetGrayLevel(color) > 0.5 ? Color.Black : Color.White;
        /// <summary>
        /// Win暗黑模式
        /// </summary>
        /// <param name="handle"></param>
        /// <param name="enabled"></param>
        /// <returns></returns>
        public static bool UseImmersiveDarkMode(IntPtr handle, bool enabled)
        {
            // Before build 17763 nothing is set and the method returns false.
            if (IsWindows10OrGreater(17763))
            {
                var attribute = DWMWA_USE_IMMERSIVE_DARK_MODE_BEFORE_20H1;
                if (IsWindows10OrGreater(18985))
                {
                    attribute = DWMWA_USE_IMMERSIVE_DARK_MODE;
                }
                int useImmersiveDarkMode = enabled ? 1 : 0;
                // DWM expects a 4-byte BOOL. The method returns true only when the call returns 0
                // (S_OK).
                return DwmSetWindowAttribute(handle, attribute, ref useImmersiveDarkMode, sizeof(int)) == 0;
            }
            return false;
        }
        /// <summary>
        /// Win10及以上版本判断
        /// </summary>
        /// <param name="build"></param>
        /// <returns></returns>
        private static bool IsWindows10OrGreater(int build = -1)
        {
            // Under .NET Framework, Environment.OSVersion reports 6.2 on Windows 10 unless the
            // application manifest declares Windows 10 support. In that case this returns false.
            // The default build of -1 accepts any build.
            return Environment.OSVersion.Version.Major >= 10 &&
                Environment.OSVersion.Version.Build >= build;
        }
        /// <summary>
        /// Argb值颜色
        /// </summary>
        /// <param name="argb"></param>
        /// <returns></returns>
        public static Color GetColor(int argb) => Color.FromArgb(argb);
        /// <summary>
        /// 设置从Win系统颜色
        /// </summary>
        /// <param name="defaultColor"></param>
        /// <returns></returns>
        public static Color GetWinColor(Color defaultColor)
        {
            try
            {
                // The value has the form 0xAARRGGBB, which Color.FromArgb reads directly.
                DwmGetColorizationColor(out int ColorValue, out bool pfOpaqueBlend);
                return GetColor(ColorValue);
            }
            catch
            {
                return defaultColor;
            }
        }
    }
}
