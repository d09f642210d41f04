/*
 * Form helpers for multi-monitor placement, DPI scale, screen listing and toasts. The placement
 * methods pick a screen by index or use the form's current one, then put the form at its
 * working-area origin, in its centre, or back inside its bounds; SaveMonitorLocationSafe enforces
 * a minimum size first and then calls ShowOnMonitorSafe. Toasts are not shown here but sent as
 * OptionToast messages over the MvvmLight default messenger to whichever listener is registered.
 * The placement, scale and screen-info methods return early once the form is disposed.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO.Extensions;
using GalaSoft.MvvmLight.Messaging;
using Rookie.Component;

namespace DORVOLIO;

public static class FormExtensions
{
    public static float GetDisplayScaleFactor(this Form f)
    {
        // A disposed form reports 1, meaning no scaling.
        if (f.IsDisposed) return 1;
        // 获取当前显示器的 DPI
        using var graphics = f.CreateGraphics();
        float dpiX = graphics.DpiX;
        float dpiY = graphics.DpiY;

        // 标准 DPI 为 96（100% 缩放）
        // 计算缩放比例
        float scaleFactor = dpiX / 96;

        return scaleFactor;
    }

    public static void ShowOnMonitor2(this Form f)
    {
        // With two or more screens this lands on a non-primary one; with a single screen the index
        // falls back to 0, the primary.
        f.ShowOnMonitor(1);
    }

    public static void ShowOnMonitor(this Form f, int showOnMonitor, bool maximized = true)
    {
        if (f.IsDisposed) return;
        var allMonitors = Screen.AllScreens;
        Screen destinationMonitor = null;
        // An index past the last screen falls back to 0.
        if (showOnMonitor >= allMonitors.Length) showOnMonitor = 0;

        // Index 0 means the primary screen, and a positive index that hits the primary steps back
        // one; for example, with screens [secondary, primary], index 1 becomes 0 and picks the
        // secondary.
        if (showOnMonitor == 0 && !allMonitors[showOnMonitor].Primary)
            destinationMonitor = allMonitors.Where(x => x.Primary).FirstOrDefault();
        else if (showOnMonitor > 0 && allMonitors[showOnMonitor].Primary) showOnMonitor -= 1;

        destinationMonitor = destinationMonitor ?? allMonitors[showOnMonitor];

        if (maximized)
        {
            // Manual start position makes Location take effect, and placing the form on the target
            // screen before maximizing makes it maximize there.
            f.StartPosition = FormStartPosition.Manual;
            // Placement uses destinationMonitor, so for index 0 it goes to the primary monitor.
            f.Location = new Point(destinationMonitor.WorkingArea.X, destinationMonitor.WorkingArea.Y);
            f.WindowState = FormWindowState.Maximized;
        }
        else
        {
            // Each coordinate is area start + (area size - form size) / 2; for example, X 1920,
            // width 1920 and form 800 gives 2480.
            f.Location = new Point(
                destinationMonitor.WorkingArea.X + (destinationMonitor.WorkingArea.Width -
                 f.Width) / 2,
                destinationMonitor.WorkingArea.Y + (destinationMonitor.WorkingArea.Height -
                 f.Height) / 2);
            f.StartPosition = FormStartPosition.Manual;
        }

        // Activate brings the form to the front after the move.
        f.Activate();
    }

    public static void ShowOnMonitorSafe(this Form f)
    {
        if (f.IsDisposed) return;
        var currentScreen = Screen.FromControl(f);
        // With no screen found, the system centres the form when it is next shown.
        if (currentScreen == null)
            f.StartPosition = FormStartPosition.CenterScreen;
        else if (f.WindowState == FormWindowState.Maximized)
        {
            // A maximized form is resized to fill the current screen's working area.
            f.Width = currentScreen.WorkingArea.Width;
            f.Height = currentScreen.WorkingArea.Height;
            f.Left = currentScreen.WorkingArea.X;
            f.Top = currentScreen.WorkingArea.Y;
        }
        else
        {
            // Size is shrunk to the working area first, so the edge checks below can fit the form
            // inside it.
            if (f.Width > currentScreen.WorkingArea.Width) f.Width = currentScreen.WorkingArea.Width;
            if (f.Height > currentScreen.WorkingArea.Height) f.Height = currentScreen.WorkingArea.Height;
            // With an area at X 0 and width 1920, Left 1500 and width 800 end at 2300, so Left
            // becomes 1120.
            if (f.Left + f.Width > currentScreen.WorkingArea.X + currentScreen.WorkingArea.Width)
                f.Left = currentScreen.WorkingArea.X + currentScreen.WorkingArea.Width - f.Width;
            else if (f.Left < currentScreen.WorkingArea.X)
                f.Left = currentScreen.WorkingArea.X;
            if (f.Top + f.Height > currentScreen.WorkingArea.Y + currentScreen.WorkingArea.Height)
                f.Top = currentScreen.WorkingArea.Y + currentScreen.WorkingArea.Height - f.Height;
            else if (f.Top < currentScreen.WorkingArea.Y) f.Top = currentScreen.WorkingArea.Y;
        }
    }


    public static void SaveMonitorLocationSafe(this Form f, int? safeWidth = 500, int? safeHeight = 150)
    {
        if (f.IsDisposed) return;
        // Null skips the check, and zero means use the form's MinimumSize instead of a fixed
        // value.
        if (safeWidth != null) //设置最小允许值
        {
            safeWidth = safeWidth == 0 ? f.MinimumSize.Width : safeWidth;
            if (f.Width < safeWidth)
                f.Width = (int)safeWidth;
        }

        if (safeHeight != null) //设置最小高度
        {
            safeHeight = safeHeight == 0 ? f.MinimumSize.Height : safeHeight;
            if (f.Height < safeHeight)
                f.Height = (int)safeHeight;
        }

        f.ShowOnMonitorSafe();
    }

    public static List<string> GetMonitorInfo(this Form f)
    {
        if (f.IsDisposed) return null;
        var info = new List<string>();
        var CurrentScreen = Screen.FromControl(f);
        //获取显示器数组，有几个显示器就是几个元素。
        info.Add("All Screen:");
        Debug.WriteLine("All Screen:");
        var ss = Screen.AllScreens;
        //遍历数组
        ss.ToList().ForEach(x => info.Add(GetMonitorInfo(x, CurrentScreen.DeviceName)));
        return info;
    }

    public static string GetMonitorInfo(this Screen screen, string currentScreenName)
    {
        Debug.WriteLine("");
        Debug.WriteLine("DeviceName:" + screen.DeviceName);
        Debug.WriteLine($"Primary:{screen.Primary}");
        Debug.WriteLine($"WorkingArea:{screen.WorkingArea}");
        Debug.WriteLine($"Bounds:{screen.Bounds}");
        Debug.WriteLine($"BitsPerPixel:{screen.BitsPerPixel}");
        Debug.WriteLine("");
        return $@"{screen.DeviceName}{(currentScreenName == screen.DeviceName ? "(当前)" : "")}{(screen.Primary ? "(主屏)" : "")},WorkingArea:{screen.WorkingArea},Bounds:{screen.Bounds},BitsPerPixel:{screen.BitsPerPixel}";
    }

    /// <summary>
    /// 动态附加多语言菜单: the language menu of i18nExtensions, in the form the program calls it. The translation
    /// switches (翻译dgv, checktitle, 翻译dgvAll) are the caller's: its MenuChangeLanguage callback applies them.
    /// </summary>
    public static void 动态附加多语言菜单(this Form formA, MenuStrip MenuStrip1, BindingNavigator MenuStrip2,
        bool 翻译dgv, bool checktitle, bool 翻译dgvAll, Func<string, bool> MenuChangeLanguage)
        => formA.动态附加多语言菜单(MenuStrip1, MenuStrip2, null, MenuChangeLanguage);

    #region toast

    public static string GetTitle(this string formName,bool i18n = false)
    {
        // The first four characters of the form name are dropped before translation, so a name
        // shorter than four characters throws.
        return i18n && i18nExtensions.IsChnUICulture() ? formName.Substring(4).ToI18nText() : formName.Substring(4).ToI18nText();
    }

    public static void Toast(this Form formA, string InfoChn, AlertType alertType = AlertType.Info)
    {
        // The "总线消息" token means only recipients registered with that same token receive the
        // toast.
        Messenger.Default.Send(new OptionToast(InfoChn, formA, alertType), "总线消息");
    }

    public static void ToastError(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Long)
    {
        Messenger.Default.Send(new OptionToast(InfoChn, formA, AlertType.Failure, duration), "总线消息");
    }

    public static void ToastWarning(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Long)
    {
        Messenger.Default.Send(new OptionToast(InfoChn, formA, AlertType.Warning, duration), "总线消息");
    }

    public static void ToastSuccess(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Long)
    {
        Messenger.Default.Send(new OptionToast(InfoChn, formA, AlertType.Success, duration), "总线消息");
    }

    /// <summary>
    /// Keep is the default duration here, unlike the Long default of the other typed toasts.
    /// </summary>
    public static void ToastSuccessNeverHide(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Keep)
    {
        Messenger.Default.Send(new OptionToast(InfoChn, formA, AlertType.Success, duration), "总线消息");
    }

    #endregion
}
