/*
 * Starts or stops the Windows on-screen keyboard process on each call, keeping the running process
 * in a static field.
 */
using System;
using System.Diagnostics;
using System.IO;

namespace DORVOLIO.TouchScreen
{
    public static class OnScreenKeyboard
    {
        public static void ToggleHideShow()
        {
            var winSxS = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "winsxs");
            // On 64-bit systems this takes the first winsxs folder matching the pattern; if none
            // exists, indexing [0] throws outside the try.
            var osk32 = Environment.Is64BitOperatingSystem
                ? Path.Combine(Directory.GetDirectories(winSxS, "amd64_microsoft-windows-osk_*")[0],
                "osk.exe")
                : null;
            var osk64 = @"C:\windows\system32\osk.exe";
            var virtualKeyboardProcessPath = Environment.Is64BitOperatingSystem ? osk32 : osk64;

            try
            {
                // The initial Process was never started, so HasExited throws on the first call and
                // the catch starts the keyboard instead.
                if (virtualKeyboard.HasExited)
                    virtualKeyboard = Process.Start(virtualKeyboardProcessPath);
                else
                    virtualKeyboard.Kill();
            }
            catch
            {
                virtualKeyboard = Process.Start(virtualKeyboardProcessPath);
            }
        }


        static Process virtualKeyboard = new Process();

    }
}
