/*
 * Extension helpers for WinForms forms, screens, grids and date pickers. The monitor helpers place
 * a form on a chosen screen or pull it back inside the screen it mostly covers, and
 * SaveMonitorLocationSafe enforces a minimum size before doing the same. Scaling helpers measure
 * DPI through a Graphics object; GetDisplayScaleFactor2 also stores the ratio in the shared static
 * DpiRate, which the int and double ToRealDpi overloads read later. GenDgv binds a DataGridView
 * and then applies visibility, extra columns, number formats, read-only, frozen and styled
 * columns, sort modes, header translation and tax headers, in that order, between SuspendLayout
 * and ResumeLayout. Toasts are broadcast on the MvvmLight messenger under a fixed token.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net.Http;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading.Tasks;
using System.Windows.Forms;
using DORVOLIO.Models.Entity;
using DORVOLIO.win;
using GalaSoft.MvvmLight.Messaging;
using Rookie.Component;
using FreeSqlGlobalExtensions = global::FreeSqlGlobalExtensions;

namespace DORVOLIO.Winforms;

public static partial class FormExtensions
{


    /// <summary>
    /// 获取当前窗口的DPI缩放比例
    /// f.DeviceDpi不可靠
    /// 问题详情自行查找网络
    /// </summary>
    /// <param name="f"></param>
    /// <returns></returns>
    public static float GetDisplayScaleFactor(this Form f)
    {
        // A disposed form cannot create a Graphics, so it reports a neutral factor of 1 instead of
        // throwing.
        if (f.IsDisposed)
            return 1f;

        // The Graphics is only needed for its DpiX and is released at the end of the method.
        using var graphics = f.CreateGraphics();
        // 96 DPI is the 100% baseline; a screen at 120 DPI gives 120 / 96 = 1.25.
        return graphics.DpiX / 96f;
    }

    #region 获取Form所在Monitor
    //如果有必要
    //可以使用Screen.FromHandle(IntPtr)
    #endregion
    /// <summary>
    /// 如果是主Monitor ,showMaximized会针对menu调整窗口大小
    /// </summary>
    /// <param name="f"></param>
    public static void ShowOnMonitor2(this Form f)
    {
        // Asks for the second entry of Screen.AllScreens, maximized; with only one screen the
        // index is out of range and ShowOnMonitor falls back to screen 0.
        f.ShowOnMonitor(1, true);
    }

    /// <summary>
    /// Picks a screen by its index in Screen.AllScreens, with adjustments around the primary
    /// screen, then either maximizes the form on that screen's working area or centres it there,
    /// and finally activates the form.
    /// </summary>
    public static void ShowOnMonitor(this Form f, int showOnMonitor, bool maximized = true)
    {
        if (f.IsDisposed)
            return;

        // The array order comes from the system and need not put the primary screen first, which
        // is why the branches below look at Primary.
        var allMonitors = Screen.AllScreens;

        //超出范围则设为主显示器
        if (showOnMonitor >= allMonitors.Length)
            showOnMonitor = 0;

        // Stays null unless index 0 turned out to be a non-primary screen; the coalesce below then
        // falls back to the array entry.
        Screen screenA = null;

        //反正显示在非主显示器
        if (showOnMonitor == 0 && !allMonitors[showOnMonitor].Primary)
        {
            //不预防性修改
            screenA = allMonitors.Where(x => x.Primary == true).FirstOrDefault();
        }
        //反正显示在另一个非主显示器
        else if (showOnMonitor > 0 && allMonitors[showOnMonitor].Primary)
        {
            //不预防性修改
            {
                // A positive index that lands on the primary screen moves back one entry; with
                // screens [secondary, primary] a request for 1 becomes 0.
                showOnMonitor = showOnMonitor - 1;
            }
        }

        // Example: with [primary, secondary] a request for 1 gives the secondary; a request for 5
        // becomes 0, which is primary, so neither branch changes it.
        screenA = screenA ?? allMonitors[showOnMonitor];
        //目前只判断是否主显示器
        //未判断第主显示器几号显示器
        if (maximized)
        {
            // Moving the form to the working-area origin before setting Maximized makes it
            // maximize on that screen instead of the one it was on.
            f.StartPosition = FormStartPosition.Manual;//startposition必须设置为manual
            f.Location = new Point(screenA.WorkingArea.X, screenA.WorkingArea.Y);
            f.WindowState = FormWindowState.Maximized;
        }
        else
        {
            // Centres within the working area: with X = 1920, Width = 1920 and a form 800 wide,
            // Left = 1920 + (1920 - 800) / 2 = 2480.
            f.Location = new Point(screenA.WorkingArea.X + (screenA.WorkingArea.Width - f.Width) / 2,
                screenA.WorkingArea.Y + (screenA.WorkingArea.Height - f.Height) / 2);
            // Manual is assigned so the computed Location is kept when the form is shown, placing it
            // on screenA. If the form is already visible, StartPosition has no effect.
            f.StartPosition = FormStartPosition.Manual;  //Startposition在显示之前可以这样搞、窗口显示之后无效
        }

        // Runs in both branches; Activate brings the form to the front and gives it focus.
        f.Activate();
    }

    /// <summary>
    /// 确保自动手动修改
    /// </summary>
    /// <param name="f"></param>
    public static void ShowOnMonitorSafe(this Form f)
    {
        if (f.IsDisposed)
            return;

        // Screen.FromControl returns the screen that holds the largest part of the form, so a
        // window spanning two screens is fitted to one of them.
        var currentScreen = Screen.FromControl(f);//算法，当前窗口绝大多数在哪个显示器，那么就在哪个

        if (currentScreen == null)
        {
            // With no screen found, the form is left to be centred by the system the next time it
            // is shown.
            f.StartPosition = FormStartPosition.CenterScreen;
            return;
        }

        if (f.WindowState == FormWindowState.Maximized)
        {
            // For a maximized form the size and position are set to the working area itself, so
            // the restored bounds match the screen.
            f.Width = currentScreen.WorkingArea.Width;
            f.Height = currentScreen.WorkingArea.Height;
            f.Left = currentScreen.WorkingArea.X;
            f.Top = currentScreen.WorkingArea.Y;
        }
        else
        {
            // Width and height are clamped before the edge checks, so after a right-edge
            // correction Left can never drop below the working-area X.
            if (f.Width > currentScreen.WorkingArea.Width)
                f.Width = currentScreen.WorkingArea.Width;

            if (f.Height > currentScreen.WorkingArea.Height)
                f.Height = currentScreen.WorkingArea.Height;


            //如果右边产生超出 
            if (f.Left + f.Width > currentScreen.WorkingArea.X + currentScreen.WorkingArea.Width)
            {
                // Example: working area X = 0, Width = 1920, form Left = 1500, Width = 600 gives
                // 2100 > 1920, so Left becomes 1320.
                f.Left = currentScreen.WorkingArea.X + currentScreen.WorkingArea.Width - f.Width;
            }
            //如果左边产生超出 
            else if (f.Left < currentScreen.WorkingArea.X)
            {
                // Because of the else, the left edge is only checked when the right edge did not
                // overflow; the vertical checks follow the same pattern.
                f.Left = currentScreen.WorkingArea.X;
            }

            //如果下边产生超出
            if (f.Top + f.Height > currentScreen.WorkingArea.Y + currentScreen.WorkingArea.Height)
            {
                // Same correction for the bottom edge, with the top edge only checked when the
                // bottom fits.
                f.Top = currentScreen.WorkingArea.Y + currentScreen.WorkingArea.Height - f.Height;
            }
            //如果上边产生超出
            else if (f.Top < currentScreen.WorkingArea.Y)
                f.Top = currentScreen.WorkingArea.Y;
        }
    }


    /// <summary>
    /// 太小的窗口关闭前保存位置后，再次打开句无法容纳内容
    /// </summary>
    /// <param name="f"></param>
    /// <param name="safeWidth"></param>
    /// <param name="safeHeight"></param>
    public static void SaveMonitorLocationSafe(this Form f, int? safeWidth = 500, int? safeHeight = 150)
    {
        if (f.IsDisposed)
            return;

        if (safeWidth != null)
        {
            // A null limit skips that dimension entirely, and 0 means "use the form's MinimumSize"
            // instead of a fixed number.
            safeWidth = safeWidth == 0 ? f.MinimumSize.Width : safeWidth;

            if (f.Width < safeWidth)
            {
                // Only grows the form: a 320-wide form with the default 500 becomes 500 wide, and
                // a 700-wide one is left as it is.
                f.Width = (int)safeWidth;
            }
        }

        if (safeHeight != null)
        {
            safeHeight = safeHeight == 0 ? f.MinimumSize.Height : safeHeight;
            if (f.Height < safeHeight)
            {
                f.Height = (int)safeHeight;
            }
        }

        // After enlarging, the form may stick out past the screen edge, so it is clamped back
        // inside the screen it mostly covers.
        f.ShowOnMonitorSafe();

    }
    /// <summary>
    /// 测试主显示器和分辨率
    /// 测试屏幕
    /// </summary>
    /// <param name="f"></param>
    public static List<string> GetMonitorInfo(this Form f)
    {
        // A disposed form yields null rather than an empty list, so callers must check for null.
        if (f.IsDisposed)
            return null;

        var info = new List<string>();

        // The current screen is used only for its DeviceName, to tag the matching entry as
        // current.
        Screen CurrentScreen = Screen.FromControl(f);
        info.Add("All Screen:");
        Debug.WriteLine("All Screen:");
        Screen[] screens = Screen.AllScreens;
        // The list holds a heading line followed by one line per screen, in AllScreens order.
        screens.ToList().ForEach(x => info.Add(x.GetMonitorInfo(CurrentScreen.DeviceName)));
        return info;
    }

    /// <summary>
    /// Writes the screen's properties to the debug output and returns one summary line that adds a
    /// current-screen tag when the device name matches and a primary tag for the primary screen.
    /// </summary>
    public static string GetMonitorInfo(this Screen screen, string currentScreenName)
    {
        Debug.WriteLine("");
        Debug.WriteLine("DeviceName:" + screen.DeviceName);
        Debug.WriteLine(string.Format("Primary:{0}", screen.Primary));
        Debug.WriteLine(string.Format("WorkingArea:{0}", screen.WorkingArea));
        Debug.WriteLine(string.Format("Bounds:{0}", screen.Bounds));
        Debug.WriteLine(string.Format("BitsPerPixel:{0}", screen.BitsPerPixel));
        Debug.WriteLine("");

        return $"{screen.DeviceName}{(currentScreenName == screen.DeviceName ? "(当前)" : "")}{(screen.Primary ? "(主屏)" : "")},WorkingArea:{screen.WorkingArea},Bounds:{screen.Bounds},BitsPerPixel:{screen.BitsPerPixel}";
    }

    public static string GetTitle(this string formName, bool i18n = false)
    {
        // Drops the first four characters of the name and passes the rest to ToI18nText with an
        // empty argument; a name shorter than four characters throws ArgumentOutOfRangeException.
        return i18n && i18nExtensions.IsChnUICulture() ? formName.Substring(4).ToI18nText("") : formName.Substring(4).ToI18nText("");
    }

    /// <summary>
    /// 会在form Dispose后报错
    /// </summary>
    /// <param name="formA"></param>
    /// <param name="InfoChn"></param>
    /// <param name="alertType"></param>
    public static void Toast(this Form formA, string InfoChn, AlertType alertType = AlertType.Info)
    {
        // The toast is broadcast on the shared messenger with a string token, so only recipients
        // registered for that same token receive it; the form goes along as the toast's owner.
        var optionToast = new OptionToast(InfoChn, formA, alertType);
        Messenger.Default.Send(optionToast, "总线消息");
    }
    /// <summary>
    /// The Error, Warning and Success variants differ only in the alert type passed along, and all
    /// default to a medium duration.
    /// </summary>
    public static void ToastError(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Medium)
    {
        var optionToast = new OptionToast(InfoChn, formA, AlertType.Error, duration);
        Messenger.Default.Send(optionToast, "总线消息");
    }
    public static void ToastWarning(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Medium)
    {
        var optionToast = new OptionToast(InfoChn, formA, AlertType.Warning, duration);
        Messenger.Default.Send(optionToast, "总线消息");
    }
    public static void ToastSuccess(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.Medium)
    {
        var optionToast = new OptionToast(InfoChn, formA, AlertType.Success, duration);
        Messenger.Default.Send(optionToast, "总线消息");
    }
    /// <summary>
    /// Same as ToastSuccess, except that the default duration is KeepOpen.
    /// </summary>
    public static void ToastSuccessNeverHide(this Form formA, string InfoChn, AlertDuration duration = AlertDuration.KeepOpen)
    {
        var optionToast = new OptionToast(InfoChn, formA, AlertType.Success, duration);
        Messenger.Default.Send(optionToast, "总线消息");
    }

    /// <summary>
    /// Unlike GetDisplayScaleFactor, this has no disposed check and also overwrites the shared
    /// DpiRate with the ratio it measured.
    /// </summary>
    public static float GetDisplayScaleFactor2(this Control f)
    {
        using var graphics = f.CreateGraphics();
        var dpiX = graphics.DpiX;
        var dpiY = graphics.DpiY;
        // The stored ratio is what the int and double ToRealDpi overloads use, so they stay at the
        // default 1 until this has run at least once.
        DpiRate = dpiX / 96;
        return dpiX / 96;
    }

    /// <summary>
    /// 用于Winform获取正确的Pixel( 缩放到1.0 )
    /// </summary>
    /// <param name="f"></param>
    /// <param name="x"></param>
    /// <returns></returns>
    public static int ToRealDpi(this Control f, int x)
    {
        // Measures DPI again on every call, which also refreshes DpiRate. Convert.ToInt32 rounds
        // half to even: 21 at 1.5 gives 31.5, which becomes 32.
        return (Convert.ToInt32(x * f.GetDisplayScaleFactor2()));
    }

    /// <summary>
    /// 当前程序获取到的DPI创建控件更准确
    /// </summary>
    /// <param name="x"></param>
    /// <returns></returns>
    public static int ToRealDpi(this int x)
    {
        // Uses the last stored ratio without measuring, so it is only correct after
        // GetDisplayScaleFactor2 or ToRealDpi(Control) has run, or DpiRate was set by hand.
        return (Convert.ToInt32(x * DpiRate));
    }
    public static int ToRealDpi(this double x)
    {
        return (Convert.ToInt32(x * DpiRate));
    }

    /// <summary>
    /// Process-wide and shared by every form; the last measurement wins.
    /// </summary>
    public static double DpiRate { get; set; } = 1;

    public static void DataGridView2(this DataGridView dgv, bool readOnly = true, DataGridViewSelectionMode selectionMode = DataGridViewSelectionMode.FullRowSelect)
    {
        DataGridViewReadOnly(dgv, readOnly, selectionMode);

        // Each call multiplies the current sizes again, so calling this twice on the same grid
        // scales twice, e.g. 20 at 1.5 becomes 30 and then 45.
        dgv.ColumnHeadersHeight = dgv.ToRealDpi(dgv.ColumnHeadersHeight);
        dgv.RowHeadersWidth = dgv.ToRealDpi(dgv.RowHeadersWidth);
        dgv.RowTemplate.Height = dgv.ToRealDpi(dgv.RowTemplate.Height);//45（int)19
    }

    public static void DataGridViewReadOnly(this DataGridView dgv, bool readOnly = true, DataGridViewSelectionMode selectionMode = DataGridViewSelectionMode.FullRowSelect)
    {
        dgv.ReadOnly = readOnly;
        dgv.SelectionMode = selectionMode;
        // Fill stretches the columns over the grid width, in proportion to their FillWeight.
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
        dgv.AllowUserToAddRows = false;
    }

    public static void SetDateFormatES(this DateTimePicker dateTimePicker)
    {
        // Custom format showing day, month and four-digit year separated by dashes, regardless of
        // the system's short date pattern.
        dateTimePicker.Format = DateTimePickerFormat.Custom;
        //格式化 年月日
        dateTimePicker.CustomFormat = "dd-MM-yyyy";

    }

    /// <summary>
    /// Switches back to the system short date pattern.
    /// </summary>
    public static void SetDateShort(this DateTimePicker dateTimePicker)
    {
        dateTimePicker.Format = DateTimePickerFormat.Short;
    }

    /// <summary>
    /// Cached default image; GenDgv uses it as the placeholder for image columns, so it stays null
    /// there unless Get_Densen_png has completed before.
    /// </summary>
    public static System.Drawing.Image densen_png;

    public static async Task<System.Drawing.Image> Get_Densen_png()
    {
        // The first completed download is kept for later calls. A null result, as on non-Windows
        // platforms, is not cached, so the next call tries again.
        if (densen_png == null)
        {
            var densen = await GetImageFromUrl("https://shop.example/uploads/logo.png");
            densen_png = densen;

        }
        return densen_png;
    }
    /// <summary>
    /// 从网络地址获取图像并存储为 System.Drawing.Image 对象
    /// </summary>
    /// <param name="url">网络图像的 URL</param>
    /// <returns>成功获取的图像对象，非Windows平台返回 null</returns>
    public static async Task<System.Drawing.Image> GetImageFromUrl(string url)
    {
        // System.Drawing image decoding is only supported on Windows, so other platforms get null
        // without any request being made.
        if (!RuntimeInformation.IsOSPlatform(OSPlatform.Windows))
                return null;
        using var httpClient = new HttpClient();
        using var response = await httpClient.GetAsync(url);

        // A non-success HTTP status throws HttpRequestException here instead of trying to decode
        // the error body.
        response.EnsureSuccessStatusCode();

        var bytes = await response.Content.ReadAsByteArrayAsync();
        // The stream is deliberately not disposed: GDI+ requires the source stream of an image to
        // stay open for as long as the image is used.
        var stream = new MemoryStream(bytes);
        return System.Drawing.Image.FromStream(stream);
    }



    /// <param name="GridViewA"></param>
    /// <param name="HideColumn">隐藏列，根据实际显示列HeaderText:非Visible的DisplayName</param>
    /// <param name="AdditionalColumn">额外列，一般为按钮：btn开头汉字按钮标签</param>
    /// <param name="NumberColumn">数值列</param>
    /// <param name="FormatNumber">保留小数位数</param>
    public static void GenDgvEdit(this DataGridView GridViewA,
        string[] HideColumn = null,
        string[] ShowColumn = null,
        string[] NumberColumn = null,
        string[] AdditionalColumn = null,
        int FormatNumber = 2,
        DataGridViewColumnSortMode? SortMode = null,
        string[] ReadOnlyColumn = null
        , string[] FrozenColumn = null
        , string Language = ""
        , DataGridViewAutoSizeColumnsMode AutoSizeColumnMode = DataGridViewAutoSizeColumnsMode.Fill
        , List<TaxGroup>? taxlist = null
        , double dpirate = 1
        , string[] BigFontColumn = null
        , List<DgvColumns>? ShowColumns = null
        , int RowHeight = 0
        , bool ShowNO = false
        , string[] StyleColumn = null
        , List<DgvColumns>? StyleColumns = null
        , DataGridViewSelectionMode SelectionMode = DataGridViewSelectionMode.CellSelect
        , bool IsReadOnly = false
        , bool AllowUserToAddRows = false
        , bool ApplyDpirate = true
        , object? DataSource = null
        , bool ColumnHeadersVisible = true
        , bool GetDisplayNameOnly = false
        , bool AutoGenOtherCtrl = false
        , object? DataSourceList = null)
    {
        // Forwards every argument to GenDgv, but the defaults here favour editing: Fill sizing,
        // cell selection, editable cells and DPI scaling turned on. defaultAlignment and
        // NumberColumnEndwith keep GenDgv's defaults.
        GenDgv(GridViewA, HideColumn, ShowColumn, NumberColumn, AdditionalColumn, FormatNumber, SortMode, ReadOnlyColumn, FrozenColumn, Language, 
            AutoSizeColumnMode, taxlist, dpirate, BigFontColumn, ShowColumns, RowHeight, ShowNO, 
            StyleColumn, StyleColumns, SelectionMode, IsReadOnly, AllowUserToAddRows,ApplyDpirate, 
            DataSource, ColumnHeadersVisible, 
            GetDisplayNameOnly,
            AutoGenOtherCtrl,
            DataSourceList);
    }

    /// <summary>
    /// Configures a grid in one pass. Column-list arguments are names, with null and blank entries
    /// ignored. ShowColumn takes precedence over ShowColumns, which takes precedence over
    /// HideColumn. Any per-column failure is swallowed, so a bad name or setting skips only that
    /// column.
    /// </summary>
    public static void GenDgv(this DataGridView GridViewA,
        string[] HideColumn = null,
        string[] ShowColumn = null,
        string[] NumberColumn = null,
        string[] AdditionalColumn = null,
        int FormatNumber = 2,
        DataGridViewColumnSortMode? SortMode = null,
        string[] ReadOnlyColumn = null
        , string[] FrozenColumn = null
        , string Language = ""
        , DataGridViewAutoSizeColumnsMode AutoSizeColumnMode = DataGridViewAutoSizeColumnsMode.None
        , List<TaxGroup>? taxlist = null
        , double dpirate = 1
        , string[] BigFontColumn = null
        , List<DgvColumns>? ShowColumns = null
        , int RowHeight = 0
        , bool ShowNO = false
        , string[] StyleColumn = null
        , List<DgvColumns>? StyleColumns = null
        , DataGridViewSelectionMode SelectionMode = DataGridViewSelectionMode.FullRowSelect
        , bool IsReadOnly = true
        , bool AllowUserToAddRows = false
        , bool ApplyDpirate = false
        , object? DataSource = null
        , bool ColumnHeadersVisible = true
        , bool GetDisplayNameOnly = false
        , bool AutoGenOtherCtrl = false
        , object? DataSourceList = null
        , DataGridViewContentAlignment defaultAlignment = DataGridViewContentAlignment.MiddleCenter
        ,string? NumberColumnEndwith = null )
    {
        #region 去除空格

        //数据Check
        if (HideColumn != null)
        {
            // Null entries are removed up front so the later string checks and set operations do
            // not meet nulls.
            HideColumn = HideColumn.Where(a => a != null).ToArray();
        }
        if (ShowColumn != null)
        {
            ShowColumn = ShowColumn.Where(a => a != null).ToArray();
        }
        if (NumberColumn != null)
        {
            NumberColumn = NumberColumn.Where(a => a != null).ToArray();
        }
        if (AdditionalColumn != null)
        {
            AdditionalColumn = AdditionalColumn.Where(a => a != null).ToArray();
        }
        if (ReadOnlyColumn != null)
        {
            ReadOnlyColumn = ReadOnlyColumn.Where(a => a != null).ToArray();
        }
        if (FrozenColumn != null)
        {
            FrozenColumn = FrozenColumn.Where(a => a != null).ToArray();
        }
        if (BigFontColumn != null)
        {
            BigFontColumn = BigFontColumn.Where(a => a != null).ToArray();
        }
        if (StyleColumn != null)
        {
            StyleColumn = StyleColumn.Where(a => a != null).ToArray();
        }
        if (ShowColumns != null)
        {
            ShowColumns = ShowColumns.Where(a => a != null).ToList();
        }
        if (StyleColumns != null)
        {
            StyleColumns = StyleColumns.Where(a => a != null).ToList();
        }
        #endregion
        #region 开启双缓存和增加行高,初始化
        // DoubleBuffered is a protected property, so it is set through reflection to reduce
        // flicker while the grid repaints.
        GridViewA.GetType().GetProperty("DoubleBuffered", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(GridViewA, true, null);
        // Layout stays suspended until the ResumeLayout at the end, so the many column changes do
        // not each trigger a relayout.
        GridViewA.SuspendLayout();

        //dgv不继承dpi scalefactoro,手动计算dpi当前显示大小( scaleFactor)
        if (ApplyDpirate)
        {
            // A positive RowHeight replaces the designer heights before scaling;
            // ToRealDpi(Control) measures DPI here and refreshes DpiRate.
            GridViewA.ColumnHeadersHeight = GridViewA.ToRealDpi(RowHeight > 0 ? RowHeight : GridViewA.ColumnHeadersHeight);
            GridViewA.RowHeadersWidth = GridViewA.ToRealDpi(GridViewA.RowHeadersWidth);
            GridViewA.RowTemplate.Height = GridViewA.ToRealDpi(RowHeight > 0 ? RowHeight : GridViewA.RowTemplate.Height);//45（int)19
        }
        else
        {
            // Without scaling, the header height is only raised to a floor of 21 scaled by the
            // stored DpiRate, e.g. 32 at a ratio of 1.5.
            if (GridViewA.ColumnHeadersHeight < 21.ToRealDpi())
                GridViewA.ColumnHeadersHeight = 21.ToRealDpi();
        }
        #endregion

        #region 设置DataSource
    // A null DataSource keeps the current binding and columns; otherwise binding can generate
    // columns from the data's fields.
    if(DataSource!=null)
            GridViewA.DataSource = DataSource;
        #endregion

        #region 在grid中所有列
        // Snapshot of the column names taken after binding but before any additional columns are
        // added, so the later frozen and big-font steps never reach those added columns.
        var allColumnNameInNid = GridViewA.Columns.Cast<DataGridViewColumn>().Select(a => a.Name).ToList();
        #endregion

        #region 重新排序
        string item = null;
        DataGridViewColumn? itemColumn = null;
        if (ShowColumn != null)//为了order必须
        {
            // Order matters here: every column is hidden first and then the listed ones go through
            // 处理列外观 one by one, in the order given.
            ShowColumn = ShowColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            //set all invisible
            foreach (DataGridViewColumn column in GridViewA.Columns)
            {
                try
                {
                    {
                        // Every column, including those hidden for good, gets the default
                        // alignment.
                        column.Visible = false;
                        column.DefaultCellStyle.Alignment = defaultAlignment;
                    }
                }
                catch { }
            }

            foreach (var col in ShowColumn)
            {
                try
                {
                    item = col;
                    // The name is passed by ref, so the call can change the variable; the result
                    // is not used in this branch.
                    GridViewA.处理列外观(ref item);
                }
                catch { }
            }
        }
        else if (ShowColumns != null)
        {
            // Entries with a blank column name are dropped; every column is then hidden, and only
            // the entries that match a column name are shown and styled.
            ShowColumns = ShowColumns.ToList().Where(a => !string.IsNullOrWhiteSpace(a.列名)).ToList();

            foreach (DataGridViewColumn column in GridViewA.Columns)
            {
                try
                {
                    column.Visible = false;
                    column.DefaultCellStyle.Alignment = defaultAlignment;
                }
                catch { }
            }
            foreach (var col in ShowColumns)
            {
                try
                {
                    // The string indexer of the column collection returns null for an unknown
                    // name, so missing columns are simply skipped.
                    itemColumn = GridViewA.Columns[col.列名];
                    if (itemColumn != null)
                    {
                        itemColumn.Visible = true;
                        // A positive ratio becomes FillWeight, which only matters when the
                        // autosize mode set at the end is Fill.
                        if (col.比例 > 0)
                        {
                            itemColumn.FillWeight = Convert.ToSingle(col.比例);
                        }
                        if (col.颜色 != null)
                        {
                            itemColumn.HeaderCell.Style.BackColor = col.颜色.Value;
                            itemColumn.DefaultCellStyle.BackColor = col.颜色.Value;
                        }
                        if (col.字体颜色 != null)
                        {
                            itemColumn.HeaderCell.Style.ForeColor = col.字体颜色.Value;
                            itemColumn.DefaultCellStyle.ForeColor = col.字体颜色.Value;
                        }
                        if (col.字体 != null)
                        {
                            itemColumn.HeaderCell.Style.Font = col.字体;
                            itemColumn.DefaultCellStyle.Font = col.字体;
                        }
                        // Any alignment value other than the three handled here keeps the default
                        // alignment set above.
                        if (col.对齐 == DORVOLIO.Enums.对齐.左)
                        {
                            itemColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft;
                        }
                        else if (col.对齐 == DORVOLIO.Enums.对齐.中)
                        {
                            itemColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                        }
                        else if (col.对齐 == DORVOLIO.Enums.对齐.右)
                        {
                            itemColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                        }
                        if (col.只读)
                        {
                            itemColumn.ReadOnly = true;
                        }




                    }
                }
                catch { }
            }
        }
        //hideColumn是排除法，不满足就不显示，显示隐藏2个只能提供1个
        else if (HideColumn != null)
        {
            // HideColumn is an exclusion list: every grid column not in it is made visible and
            // every column in it is hidden.
            HideColumn = HideColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();

            //未在隐藏列表中的列-是显示列-是需要显示的列表
            var needVisibleColumns = allColumnNameInNid.ToList().Except(HideColumn.FilteredList()).ToList();
            //确保needvisblecolumn都是设置为显示的
            foreach (var item1 in needVisibleColumns)
            {
                try
                {
                    // Visibility is only written when it actually changes.
                    if (GridViewA.Columns[item1] != null && !GridViewA.Columns[item1].Visible)
                    {
                        GridViewA.Columns[item1].Visible = true;
                    }
                }
                catch { }
            }

            //要隐藏的列表和当前显示列表交集
            var needHidenTemp = allColumnNameInNid.ToList().Intersect(HideColumn.FilteredList()).ToList();

            // The intersection limits hiding to names that really exist in the grid.
            foreach (var item1 in needHidenTemp)
            {
                try
                {
                    if (GridViewA.Columns[item1] != null && GridViewA.Columns[item1].Visible)
                    {
                        GridViewA.Columns[item1].Visible = false;
                    }
                }
                catch { }
            }
        }
        else
        {
            // With no visibility list only the alignment is applied, and only for grids with fewer
            // than 5000 rows.
            if (GridViewA.RowCount < 5000)
            {
                foreach (DataGridViewColumn column in GridViewA.Columns)
                {
                    try
                    {
                        column.DefaultCellStyle.Alignment = defaultAlignment;
                    }
                    catch { }
                }
            }

        }

        //剩余不显示列
        if (HideColumn != null)
            allColumnNameInNid = allColumnNameInNid.ToList().Except(HideColumn.FilteredList()).ToList();

        #endregion

        #region 行高
        // Afterwards the snapshot of column names is narrowed to the columns that are not hidden,
        // when a hide list was given.
        if (RowHeight > 0)
        {
            // Wrapping lets text use the extra height across several lines.
            GridViewA.RowsDefaultCellStyle.WrapMode = DataGridViewTriState.True;//实现多行扫描
            foreach (DataGridViewRow row in GridViewA.Rows)
            {
                // Uses the dpirate argument, not the shared DpiRate, and truncates: 30 at 1.25
                // gives 37.5, which becomes 37. Only rows that exist now are changed.
                row.Height = (int)(RowHeight * dpirate);
            }

        }
        #endregion

        #region 附加列(在同列之前)
        // Names are turned into columns by prefix, and each new column is appended or inserted in
        // the order given.
        if (AdditionalColumn != null)
        {
            //图片控件
            System.Drawing.Image visitedIco = densen_png;

            foreach (var itemValue in AdditionalColumn)
            {
                item = itemValue;
                //插入按钮
                try
                {
                    // "btnEdit" gives a button column named btnEdit whose header and button
                    // caption are both "Edit"; the caption comes from NullValue because the cells
                    // hold no value.
                    if (item.StartsWith("btn"))
                    {
                        DataGridViewButtonColumn button = new()
                        {
                            HeaderText = item.Remove(0, 3)
                        };
                        button.DefaultCellStyle.NullValue = item.Remove(0, 3);
                        button.Name = item;
                        button.Width = 100;
                        GridViewA.Columns.Add(button);
                    }
                    else if (item.StartsWith("drop"))
                    {
                        // The item list is fixed at three entries, whatever the name says.
                        DataGridViewComboBoxColumn droplist = new DataGridViewComboBoxColumn();

                        droplist.Items.AddRange(new[] { "c1", "c2", "c3" });
                        droplist.HeaderText = "下拉选择" + item.Remove(0, 4);
                        droplist.Name = item;
                        droplist.Width = 100;
                        GridViewA.Columns.Add(droplist);
                    }
                    else if (item == "Img" || item.StartsWith("Img_"))
                    {
                        //(图片控件)
                        DataGridViewImageColumn imageCol = new()
                        {
                            ImageLayout = DataGridViewImageCellLayout.Normal,
                            HeaderText = "图像",
                            Name = item,
                            Width = 150
                        };

                        // Cells without an image show the cached default image, which may be null.
                        imageCol.DefaultCellStyle.NullValue = visitedIco;
                        try
                        {
                            // "Img_Photo" becomes "Photo". For a plain "Img", Remove(0, 4) throws
                            // on the three-character string and the catch appends the column at
                            // the end.
                            item = item.Remove(0, 4);

                            if (GridViewA.Columns[item] != null)
                            {
                                GridViewA.Columns[item].Visible = false;
                                imageCol.HeaderText = GridViewA.Columns[item].HeaderText;
                                // The image column takes over the hidden source column's header
                                // and is placed at its index, so it appears where that column was.
                                GridViewA.Columns.Insert(GridViewA.Columns[item].Index, imageCol);
                            }
                            else
                            {
                                GridViewA.Columns.Add(imageCol);
                            }
                        }
                        catch
                        {
                            GridViewA.Columns.Add(imageCol);
                        }
                    }
                    else
                    {
                        // Any other name becomes a plain text column whose name and header are
                        // both the given name.
                        GridViewA.Columns.Add(item, item);
                    }
                }
                catch
                {
                }
            }
        }
        #endregion

        #region 格式化数值列

        if (NumberColumn != null)
        {
            NumberColumn = NumberColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();

            string NColumn = null;
            int? dpiN;
            foreach (var col in NumberColumn)
            {
                try
                {
                    NColumn = col;
                    //处理隐藏的,因为他是排除法
                    dpiN = GridViewA.处理列外观(ref NColumn)?.Item2;
                    // The format uses the second item of the 处理列外观 result when present, otherwise
                    // FormatNumber; with 2 the format is "N2", showing 1234.5 as 1,234.50 under an
                    // English culture.
                    if (GridViewA.Columns[NColumn] != null)
                    {
                        // Only the format string is handed over here; right alignment follows on
                        // the next line.
                        GridViewA.DGV默认CellStyle(NColumn, "N" + (dpiN ?? FormatNumber).ToString());//小数点后2位
                        //数字在右边
                        GridViewA.Columns[NColumn].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                    }
                }
                catch
                {
                }
            }
        }
        #endregion

        #region  只读列

        // Marks the listed columns read-only one at a time; the whole-grid ReadOnly set at the end
        // still applies on top of this.
        if (ReadOnlyColumn != null)
        {
            ReadOnlyColumn = ReadOnlyColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();

            string NColumn = null;
            foreach (var col in ReadOnlyColumn)
            {
                try
                {
                    NColumn = col;
                    //处理隐藏的,因为他是排除法
                    GridViewA.处理列外观(ref NColumn);
                    if (GridViewA.Columns[NColumn] != null)
                    {
                        GridViewA.Columns[NColumn].ReadOnly = true;

                    }
                }
                catch
                {
                }
            }
        }

        #endregion

        #region  锁定列( 是否超出1000需要做item等判断,在预览里面处理了提交前要改回再处理才能提交)

        // Only names that are both in the list and in the narrowed snapshot are frozen, so hidden
        // and additional columns are skipped.
        if (FrozenColumn != null)
        {
            FrozenColumn = FrozenColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();

            //未在隐藏列表中的列-是显示列-是需要显示的列表
            var needFrozenColumns = allColumnNameInNid.ToList().Intersect(FrozenColumn.FilteredList()).ToList();

            string NColumn = null;
            foreach (var col in needFrozenColumns)
            {
                try
                {
                    NColumn = col;
                    //处理隐藏的,因为他是排除法
                    GridViewA.处理列外观(ref NColumn);
                    if (GridViewA.Columns[NColumn] != null)
                    {
                        // In a DataGridView, freezing a column also freezes every column to its
                        // left in display order.
                        GridViewA.Columns[NColumn].Frozen = true;
                    }
                }
                catch
                {
                }
            }
        }

        #endregion

        #region  加重显示

        if (BigFontColumn != null)
        {
            BigFontColumn = BigFontColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();

            //未在隐藏列表中的列-是显示列-是需要显示的列表
            var needBigFontColumn = allColumnNameInNid.ToList().Intersect(BigFontColumn.FilteredList()).ToList();

            string NColumn = null;
            foreach (var col in needBigFontColumn)
            {
                try
                {
                    NColumn = col;
                    //处理隐藏的,因为他是排除法
                    GridViewA.处理列外观(ref NColumn);
                    if (GridViewA.Columns[NColumn] != null)
                    {
                        // Names are filtered against the narrowed snapshot, just like the frozen
                        // columns.
                        GridViewA.Columns[NColumn].DefaultCellStyle.ForeColor = Color.Green;
                        GridViewA.Columns[NColumn].DefaultCellStyle.Font = new Font("Arial Black", 16); ;
                    }
                }
                catch
                {
                }
            }
        }

        #endregion

        #region  格式化百分数、面积、体积(这个会影响原有的格式，末尾属性，情况列表少不）

        // These names only go through 处理列外观; no other style is set in this step.
        if (StyleColumn != null)
        {
            StyleColumn = StyleColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();

            string NColumn = null;
            foreach (var col in StyleColumn)
            {
                try
                {
                    NColumn = col;
                    GridViewA.处理列外观(ref NColumn);
                }
                catch
                {
                }
            }
        }

        #endregion

        #region  单列属性格式化

        // Unlike ShowColumns this does not hide other columns first: it shows and styles only the
        // listed ones, and it runs after all the earlier steps, so its settings win.
        if (StyleColumns != null)
        {
            foreach (var col in StyleColumns)
            {
                try
                {
                    //顺便显示
                    itemColumn = GridViewA.Columns[col.列名];
                    if (itemColumn != null)
                    {
                        itemColumn.Visible = true;
                        if (col.比例 > 0)
                        {
                            itemColumn.FillWeight = Convert.ToSingle(col.比例);
                        }
                        if (col.颜色 != null)
                        {
                            itemColumn.HeaderCell.Style.BackColor = col.颜色.Value;
                            itemColumn.DefaultCellStyle.BackColor = col.颜色.Value;
                        }
                        if (col.字体颜色 != null)
                        {
                            itemColumn.HeaderCell.Style.ForeColor = col.字体颜色.Value;
                            itemColumn.DefaultCellStyle.ForeColor = col.字体颜色.Value;
                        }
                        if (col.字体 != null)
                        {
                            itemColumn.HeaderCell.Style.Font = col.字体;
                            itemColumn.DefaultCellStyle.Font = col.字体;
                        }
                        if (col.对齐 == DORVOLIO.Enums.对齐.左)
                        {
                            itemColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft;
                        }
                        else if (col.对齐 == DORVOLIO.Enums.对齐.中)
                        {
                            itemColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                        }
                        else if (col.对齐 == DORVOLIO.Enums.对齐.右)
                        {
                            itemColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                        }
                        if (col.只读)
                        {
                            itemColumn.ReadOnly = true;
                        }
                    }
                }
                catch
                {
                }
            }
        }

        #endregion
        #region 自底向上排序,

        try
        {
            // An explicit SortMode argument is kept. Otherwise a DataTable source gets Automatic
            // and any other source gets Programmatic, so clicking a header does not try to sort by
            // itself.
            if (SortMode == null)
            {
                if (GridViewA.DataSource != null)
                {
                    // With no DataSource, SortMode stays null and the loop below falls back to
                    // Automatic.
                    SortMode = GridViewA.DataSource.GetType() == typeof(System.Data.DataTable) ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.Programmatic;
                }
            }
        }
        catch { SortMode = DataGridViewColumnSortMode.Automatic; }
        // Columns.Count is read on each pass, so any column added inside the loop is visited too.
        for (var i = 0; i <= GridViewA.Columns.Count - 1; i++)
        {
            // The sort mode is set before the visibility check, so hidden columns get it as well.
            GridViewA.Columns[i].SortMode = SortMode ?? DataGridViewColumnSortMode.Automatic;
            if (GridViewA.Columns[i].Visible == false)
            {
                continue;
            }
            // With a suffix of "_S", a visible column "Q1_S" is formatted like a number column and
            // its header becomes "Q1销售额".
            if (NumberColumnEndwith != null && GridViewA.Columns[i].Name.EndsWith(NumberColumnEndwith))
            {
                GridViewA.DGV默认CellStyle(GridViewA.Columns[i].Name, "N" + FormatNumber);
                GridViewA.Columns[i].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                GridViewA.Columns[i].HeaderText = GridViewA.Columns[i].Name.Replace(NumberColumnEndwith, "销售额");
            }
            // The tooltip keeps the header as it was before translation.
            var itemSortText = GridViewA.Columns[i].HeaderText;
            GridViewA.Columns[i].ToolTipText = itemSortText;

            #region 设置标头汉字
            //支持动态翻译
            if (!GetDisplayNameOnly)
                i18nExtensions.翻译替换相应语言标签DGV(Language, GridViewA.Columns[i], false);

            #endregion

            #region 自动生成其他控件
            // The value type may be null; IsDateTimeType then returns false and IsEnumType does
            // not dereference it.
            if (AutoGenOtherCtrl)
            {

                var type = GridViewA.Columns[i].ValueType;
                // A DateTime column is only tinted, through its cell template.
                if (type.IsDateTimeType())
                {

                    //date-picker
                    GridViewA.Columns[i].CellTemplate.Style.BackColor = Color.AliceBlue;

                }
                else if (type.IsEnumType())
                {



                    // Every enum column appends two more combo columns: the first has the same
                    // fixed items, and the second is bound to DataSourceList through fixed member
                    // names.
                    DataGridViewComboBoxColumn droplist2 = new DataGridViewComboBoxColumn();
                    droplist2.Items.AddRange(new[] { "c1", "c2", "c3" });
                    droplist2.HeaderText = "下拉选择2";
                    droplist2.Name = "btnModify3";
                    droplist2.Width = 100;
                    GridViewA.Columns.Add(droplist2);

                    //动态数据源
                    DataGridViewComboBoxColumn comboBoxColumn = new DataGridViewComboBoxColumn();
                    comboBoxColumn.HeaderText = "列名";
                    comboBoxColumn.DataPropertyName = "数据源字段名";
                    comboBoxColumn.DataSource = DataSourceList;
                    comboBoxColumn.DisplayMember = "要显示的字段";
                    comboBoxColumn.ValueMember = "要作为值的字段";

                    GridViewA.Columns.Add(comboBoxColumn);
                }

            }
            #endregion
        }


        // A second pass, used only when GetDisplayNameOnly is set and the source is not a
        // DataTable; translation was skipped for these columns in the loop above.
        try
        {
            // The non-short-circuit & still lets the && stop before GetType when DataSource is
            // null, because & binds tighter.
            if (GridViewA.DataSource != null & GetDisplayNameOnly && GridViewA.DataSource.GetType() != typeof(System.Data.DataTable))
            {
                for (var i = 0; i <= GridViewA.Columns.Count - 1; i++)
                {
                    GridViewA.Columns[i].SortMode = SortMode ?? DataGridViewColumnSortMode.Automatic;

                    if (GridViewA.Columns[i].Visible == false)
                    {
                        continue;
                    }
                    var DisplayName = GridViewA.Columns[i].HeaderText;
                    // Headers are looked up on the type of the bound source object, and a blank
                    // result keeps the current header.
                    DisplayName = GridViewA.DataSource.GetType().GetDisplayNameI(DisplayName);
                    if (!string.IsNullOrWhiteSpace(DisplayName))
                    {
                        GridViewA.Columns[i].HeaderText = DisplayName;
                        GridViewA.Columns[i].ToolTipText = DisplayName;
                    }
                }
            }
        }
        catch
        {
        }


        // Headers ending in a digit are matched against Base, Tax and Req; the digit is used as a
        // one-based index into taxlist.
        if (taxlist != null)
        {
            string[] aa = new string[] { "Base", "Tax", "Req" };
            foreach (DataGridViewColumn col in GridViewA.Columns)
            {
                try
                {
                    // Takes the last character of the header. An empty header throws here and is
                    // skipped by the catch.
                    var obj = col.HeaderText.Substring(col.HeaderText.Length - 1, 1);
                    if (obj.IsNum())
                    {
                        var colName = col.HeaderText.ToString().Substring(0, col.HeaderText.ToString().Length - 1);

                        // The comparison is exact and case-sensitive, so only Base, Tax or Req
                        // followed by one digit match.
                        if (aa.Contains(colName))
                        {
                            // "Tax2" becomes Tax followed by the second entry's Iva times 100 and
                            // a %. A digit 0 or one past the list size throws, and the column is
                            // skipped.
                            col.HeaderText = $"{colName}{taxlist[obj.ToInt() - 1].Iva * 100}%";
                            col.Tag = "不翻译";
                        }
                    }
                }
                catch
                {
                }

            }
        }
        #endregion

        // These grid-wide settings come last and override anything set on the grid earlier, for
        // example by DataGridViewReadOnly.
        GridViewA.AllowUserToOrderColumns = true;
        GridViewA.AllowUserToResizeColumns = true;
        GridViewA.AllowUserToAddRows = AllowUserToAddRows;
        GridViewA.ReadOnly = IsReadOnly;
        GridViewA.SelectionMode = SelectionMode;

        GridViewA.ColumnHeadersVisible = ColumnHeadersVisible;
        // The autosize mode is applied only now, after the fill weights were set; with Fill it
        // shares the width by those weights.
        GridViewA.AutoSizeColumnsMode = AutoSizeColumnMode;//平均

        // Matches the SuspendLayout at the start and lets the grid lay out all the changes at
        // once.
        GridViewA.ResumeLayout();


    }

    //扩展方法必须依附于一个静态类
    private static bool IsNumber(this Type type) => type.IsNumberType();

    /// <summary>
    /// The nullable form counts too, so DateTime? columns are tinted as well.
    /// </summary>
    private static bool IsDateTimeType(this Type type) => type == typeof(DateTime) || type == typeof(DateTime?);


    /// <summary>
    /// True only for enum types themselves; a Nullable enum has ValueType as its base type and does
    /// not match.
    /// </summary>
    private static bool IsEnumType(this Type type) => type?.BaseType == typeof(Enum);

    //通过字符串验证只有数字类型所属的字符串才能通过这个TryParse方法的验证返回true
    private static bool IsNumeric(this string text)
    {
        // Parsing uses the current culture, so whether "1,5" counts as a number depends on the
        // decimal separator.
        return double.TryParse(text, out double num);
    }

    private static bool IsInt(this string text)
    {
        return int.TryParse(text, out int num);
    }

    private static bool IsDatetime(this string text)
    {
        return DateTime.TryParse(text, out DateTime num);
    }


    /// <summary>
    /// Called with no arguments, C# picks this empty overload over the optional-parameter one, so
    /// dgv.GenDgv() does nothing; pass at least one argument to reach the full version.
    /// </summary>
    public static void GenDgv(this DataGridView GridViewA)
    {
    }

}
