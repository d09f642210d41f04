/*
 * Extension helpers for WinForms controls: DPI scaling, DataGridView setup, DateTimePicker formats
 * and image download. The static DpiRate is written only by GetDisplayScaleFactor2, while the int
 * and double ToRealDpi overloads only read it, so they scale by 1 until some control has been
 * measured. GenDgv is the central routine. It drops null entries from its name lists and picks
 * column visibility from ShowColumn, then ShowColumns, then HideColumn, in that order of
 * precedence. It then adds extra columns and applies number formats, read-only, frozen and style
 * settings, sort mode, header translation and tax headers, and sets grid-wide flags last.
 * GenDgvEdit forwards to GenDgv with defaults suited to editing, and GetImageFromUrl supplies the
 * empty-cell image for added image columns.
 */
using DORVOLIO;
using DORVOLIO.Services;
using DORVOLIO.win;
using System;
using System.CodeDom;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net.Http;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading.Tasks;
using System.Windows.Forms;

/// <summary>
/// 窗体的扩展方法
/// </summary>
public static class FormExtensions
{
    /// <summary>
    /// 螢幕比例
    /// </summary>
    public static double DpiRate { get; set; } = 1;

    /// <summary>
    /// Measures the control's horizontal DPI against the 96 DPI baseline and stores the ratio in
    /// DpiRate as a side effect, so later ToRealDpi(int/double) calls reuse it. For example, DpiX
    /// 144 gives 1.5. Only DpiX is used; py is read but plays no part in the result.
    /// </summary>
    public static float GetDisplayScaleFactor2(this Control f)
    {
        float px;
        float py;
        // CreateGraphics needs a control whose handle can be created; the using block releases the
        // Graphics right after the DPI values are read.
        using (Graphics g = f.CreateGraphics())
        {
            px = g.DpiX;
            py = g.DpiY;
        }
        DpiRate = px / 96F;
        return px / 96F;
    }

    /// <summary>
    /// Re-measures the DPI on every call, so three calls in a row create three Graphics objects.
    /// With DpiX 120 the factor is 1.25 and 21 becomes 26, because Convert.ToInt32 rounds 26.25 to
    /// the nearest integer.
    /// </summary>
    public static int ToRealDpi(this Control f, int x)
    {
        return Convert.ToInt32(x * GetDisplayScaleFactor2(f));
    }
    /// <summary>
    /// Uses whatever DpiRate was last stored. Before any control has been measured the value is 1
    /// and x comes back unchanged. Convert.ToInt32 rounds halves to even, so 21 at 1.5 gives 32
    /// (31.5).
    /// </summary>
    public static int ToRealDpi(this int x)
    {
        return Convert.ToInt32(x * DpiRate);
    }
    /// <summary>
    /// Same as the int overload but for fractional inputs; 10.5 at a rate of 2 gives 21.
    /// </summary>
    public static int ToRealDpi(this double x)
    {
        return Convert.ToInt32(x * DpiRate);
    }

    /// <summary>
    /// Applies the read-only look first, then scales three sizes by the freshly measured factor.
    /// Because the current sizes are multiplied in place, calling this twice compounds the scaling:
    /// a header height of 20 at 1.5 becomes 30, then 45.
    /// </summary>
    public static void DataGridView2(this DataGridView dgv, bool readOnly = true, DataGridViewSelectionMode selectionMode = DataGridViewSelectionMode.FullRowSelect)
    {
        dgv.DataGridViewReadOnly(readOnly, selectionMode);

        dgv.ColumnHeadersHeight = dgv.ToRealDpi(dgv.ColumnHeadersHeight);
        dgv.RowHeadersWidth = dgv.ToRealDpi(dgv.RowHeadersWidth);
        dgv.RowTemplate.Height = dgv.ToRealDpi(dgv.RowTemplate.Height);
    }

    /// <summary>
    /// 外观的只读
    /// </summary>
    /// <param name="dgv"></param>
    /// <param name="readOnly"></param>
    /// <param name="selectionMode"></param>
    public static void DataGridViewReadOnly(this DataGridView dgv, bool readOnly = true, DataGridViewSelectionMode selectionMode = DataGridViewSelectionMode.FullRowSelect)
    {
        // When readOnly is false the grid stays editable; the inline note only describes the
        // default.
        dgv.ReadOnly = readOnly;// Dgv不能编辑
        dgv.SelectionMode = selectionMode; //整行选择

        //列头随着窗体而拉伸
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;

        // Hides the blank new-row line at the bottom, regardless of readOnly.
        dgv.AllowUserToAddRows = false;
    }

    /// <summary>
    /// Switches to Custom so that CustomFormat takes effect. The control ignores CustomFormat while
    /// Format is Long, Short or Time.
    /// </summary>
    public static void SetDateFormatES(this DateTimePicker dateTimePicker)
    {
        dateTimePicker.Format = DateTimePickerFormat.Custom;
        // Set the custom format to DD-MM-YYYY
        dateTimePicker.CustomFormat = "dd-MM-yyyy";
    }

    /// <summary>
    /// Returns to the system short date pattern. Any CustomFormat set earlier stays on the control
    /// but is not used.
    /// </summary>
    public static void SetDateShort(this DateTimePicker dateTimePicker)
    {
        dateTimePicker.Format = DateTimePickerFormat.Short;
    }
    /// <summary>
    /// A single HttpClient is reused by every download instead of being created per call, which
    /// avoids opening a new connection pool each time.
    /// </summary>
    private static readonly HttpClient SharedHttpClient = new HttpClient();

    /// <summary>
    /// Returns null on non-Windows platforms without any request. A non-success HTTP status throws
    /// HttpRequestException, and network failures propagate as exceptions.
    /// </summary>
    public static async Task<Image> GetImageFromUrl(string url)
    {
        if (!RuntimeInformation.IsOSPlatform(OSPlatform.Windows))
            return null;
        HttpClient httpClient = SharedHttpClient;

        // ConfigureAwait(false) keeps the continuations off the caller's synchronization context.
        // GenDgv blocks on .Result from the UI thread, and without it that wait would deadlock.
        using (HttpResponseMessage response = await httpClient.GetAsync(url).ConfigureAwait(false))
        {
            response.EnsureSuccessStatusCode();
            byte[] bytes = await response.Content.ReadAsByteArrayAsync().ConfigureAwait(false);
            // The stream is deliberately not disposed: GDI+ requires the source stream to stay
            // open for the lifetime of an Image created by Image.FromStream.
            MemoryStream stream = new MemoryStream(bytes);
            return Image.FromStream(stream);
        }
    }

    /// <summary>
    /// Forwards to GenDgv with editing-oriented defaults: Fill sizing, CellSelect, editable cells
    /// and DPI scaling on. The DORVOLIO defaultAlignment and NumberColumnEndwith parameters are not
    /// passed, so GenDgv uses MiddleCenter and null for them.
    /// </summary>
    public static void GenDgvEdit(this DataGridView GridViewA, string[] HideColumn = null,
      string[] ShowColumn = null, string[] NumberColumn = null
    , string[] AdditionalColumn = null, int FormatNumber = 2, DataGridViewColumnSortMode? SortMode = null, string[] ReadOnlyColumn = null,
     string[] FrozenColumn = null, string Language = "",
     DataGridViewAutoSizeColumnsMode AutoSizeColumnMode = DataGridViewAutoSizeColumnsMode.Fill
     , List<DORVOLIO.Services.ReportService.TaxGroup> taxlist = null, double dpirate = 1, string[] BigFontColumn = null, List<DgvColumns> ShowColumns = null,
           int RowHeight = 0, bool ShowNO = false, string[] StyleColumn = null, List<DgvColumns> StyleColumns = null, DataGridViewSelectionMode SelectionMode = DataGridViewSelectionMode.CellSelect,
     bool IsReadOnly = false, bool AllowUserToAddRows = false, bool ApplyDpirate = true, object DataSource = null, bool ColumnHeadersVisible = true, bool GetDisplayNameOnly = false, bool AutoGenOtherCtrl = false, object DataSourceList = null
     )
    {
        GenDgv(GridViewA, HideColumn, ShowColumn, NumberColumn, AdditionalColumn, FormatNumber, SortMode, ReadOnlyColumn, FrozenColumn, Language, AutoSizeColumnMode, taxlist, dpirate, BigFontColumn, ShowColumns,
           RowHeight, ShowNO, StyleColumn, StyleColumns, SelectionMode, IsReadOnly, AllowUserToAddRows, ApplyDpirate, DataSource, ColumnHeadersVisible, GetDisplayNameOnly, AutoGenOtherCtrl, DataSourceList);
    }

    /// <summary>
    /// DataGridView通用设置
    /// </summary>
    /// <param name="GridViewA"></param>
    /// <param name="HideColumn"></param>
    /// <param name="ShowColumn"></param>
    /// <param name="NumberColumn"></param>
    /// <param name="AdditionalColumn"></param>
    /// <param name="FormatNumber"></param>
    /// <param name="SortMode"></param>
    /// <param name="ReadOnlyColumn"></param>
    /// <param name="FrozenColumn"></param>
    /// <param name="Language"></param>
    /// <param name="AutoSizeColumnMode">DataGridViewAutoSizeColumnsMode.None | DataGridViewAutoSizeColumnsMode.Fill</param>
    /// <param name="taxlist">税组列头，只支持Base,Tax,Req</param>
    public static void GenDgv(this DataGridView GridViewA, string[] HideColumn = null,
               string[] ShowColumn = null, string[] NumberColumn = null
       , string[] AdditionalColumn = null, int FormatNumber = 2, DataGridViewColumnSortMode? SortMode = null, string[] ReadOnlyColumn = null,
        string[] FrozenColumn = null, string Language = "",
        DataGridViewAutoSizeColumnsMode AutoSizeColumnMode = DataGridViewAutoSizeColumnsMode.None
        , List<DORVOLIO.Services.ReportService.TaxGroup> taxlist = null, double dpirate = 1, string[] BigFontColumn = null, List<DgvColumns> ShowColumns = null,
         int RowHeight = 0, bool ShowNO = false, string[] StyleColumn = null, List<DgvColumns> StyleColumns = null, DataGridViewSelectionMode SelectionMode = DataGridViewSelectionMode.FullRowSelect,
         bool IsReadOnly = true, bool AllowUserToAddRows = false, bool ApplyDpirate = false, object DataSource = null, bool ColumnHeadersVisible = true
         , bool GetDisplayNameOnly = false, bool AutoGenOtherCtrl = false, object DataSourceList = null, DataGridViewContentAlignment defaultAlignment = DataGridViewContentAlignment.MiddleCenter, string NumberColumnEndwith = null
        )
    {
        // Null entries are stripped from every list up front, so later LINQ calls such as
        // StartsWith and IsNullOrWhiteSpace never see a null name. Blank names are removed later,
        // inside each section.
        if (HideColumn != null)
        {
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
        // DoubleBuffered is a protected property, so reflection is the only way to set it from
        // outside the control. Turning it on reduces flicker during repaint.
        GridViewA.GetType().GetProperty("DoubleBuffered", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(GridViewA, true, null);

        // Layout is suspended here and resumed at the very end, so the many column changes below
        // trigger a single relayout.
        GridViewA.SuspendLayout();

        if (ApplyDpirate)
        {
            // RowHeight, when given, overrides both the header height and the row template height
            // before scaling. GetDisplayScaleFactor2 runs here too, which refreshes DpiRate for
            // the 21.ToRealDpi() path on later calls.
            GridViewA.ColumnHeadersHeight = GridViewA.ToRealDpi(RowHeight > 0 ? RowHeight : GridViewA.ColumnHeadersHeight);
            GridViewA.RowHeadersWidth = GridViewA.ToRealDpi(GridViewA.RowHeadersWidth);
            GridViewA.RowTemplate.Height = GridViewA.ToRealDpi(RowHeight > 0 ? RowHeight : GridViewA.RowTemplate.Height);
        }
        else
        {
            // Without scaling, the header height is only raised to a minimum of 21 scaled by the
            // last stored DpiRate. A taller header is left as it is.
            if (GridViewA.ColumnHeadersHeight < 21.ToRealDpi())
                GridViewA.ColumnHeadersHeight = 21.ToRealDpi();
        }

        if (DataSource != null)
        {
            GridViewA.DataSource = DataSource;
        }

        // Snapshot of column names taken after binding but before AdditionalColumn adds anything.
        // The later frozen and big-font sections intersect with this list, so added columns can
        // never be frozen or enlarged through those lists.
        List<string> ColumnsA = GridViewA.Columns.Cast<DataGridViewColumn>().Select(a => a.Name).ToList();


        // ShowColumn wins over ShowColumns and HideColumn. Every column is hidden and given the
        // default alignment, and then each listed name is handed to 处理列外观.
        if (ShowColumn != null)
        {
            ShowColumn = ShowColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            foreach (DataGridViewColumn column in GridViewA.Columns)
            {
                try
                {
                    column.Visible = false;
                    column.DefaultCellStyle.Alignment = defaultAlignment;
                }
                catch { }
            }
            foreach (string a in ShowColumn)
            {
                try
                {
                    var _ = a;
                    // 处理列外观 receives the name by ref and may change it. Each failure is swallowed
                    // per column, so one bad name does not stop the rest.
                    DORVOLIO.DataGridViewCellExtensions.处理列外观(GridViewA, ref _);//_能获取到实体名
                }
                catch { }
            }
        }
        else if (ShowColumns != null)
        {
            // ShowColumns entries without a 列名 are dropped. Every column is hidden first, and only
            // the named ones are made visible and styled.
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
            foreach (var a in ShowColumns)
            {
                try
                {
                    DataGridViewColumn column = GridViewA.Columns[a.列名];
                    if (column != null)
                    {
                        column.Visible = true;
                        // A 比例 of zero or less leaves the existing FillWeight. The weight only
                        // affects widths when AutoSizeColumnsMode ends up as Fill.
                        if (a.比例 > 0)
                        {
                            column.FillWeight = Convert.ToSingle(a.比例);
                        }
                        if (a.颜色 != null)
                        {
                            column.HeaderCell.Style.BackColor = a.颜色.Value;
                            column.DefaultCellStyle.BackColor = a.颜色.Value;
                        }
                        if (a.字体 != null)
                        {
                            column.HeaderCell.Style.Font = a.字体;
                            column.DefaultCellStyle.Font = a.字体;
                        }

                        // 对齐 values 0, 1 and 2 map to left, center and right. Any other value
                        // keeps the defaultAlignment set in the hiding loop above.
                        if (a.对齐 == (对齐)0)
                        {
                            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft;
                        }
                        else if (a.对齐 == (对齐)1)
                        {
                            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                        }
                        else if (a.对齐 == (对齐)2)
                        {
                            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                        }
                    }
                }
                catch { }
            }

        }
        else if (HideColumn != null)
        {
            // HideColumn is used only when neither show list was given. Columns named in it are
            // hidden and every other bound column is made visible. Names are matched exactly
            // through Except and Intersect with the default string comparer.
            HideColumn = HideColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            //显示在集合，但不在通过参数设置列里，则使用指定列
            foreach (var a in ColumnsA.Except(HideColumn.FilteredList()).ToList())
            {
                try
                {
                    if (GridViewA.Columns[a] != null
                        && !GridViewA.Columns[a].Visible
                        )
                    {
                        GridViewA.Columns[a].Visible = true;
                    }
                }
                catch { }
            }
            //在集合，在通过参数设置列里，则隐藏指定列
            foreach (var a in ColumnsA.Intersect(HideColumn.FilteredList()).ToList())
            {
                try
                {
                    if (GridViewA.Columns[a] != null
                        && GridViewA.Columns[a].Visible
                        )
                    {
                        GridViewA.Columns[a].Visible = false;
                    }
                }
                catch { }
            }
        }
        else
        {
            // With no visibility list at all, only alignment is set, and only when there are fewer
            // than 5000 rows, to avoid touching many column styles on large grids.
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
        //当有隐藏的指定列时，才更改列头
        if (HideColumn != null)
        {
            // Runs even when ShowColumn or ShowColumns took precedence, so hidden names are always
            // removed from ColumnsA before the frozen and big-font intersections.
            ColumnsA = ColumnsA.Except(HideColumn.FilteredList()).ToList();
        }

        // Row heights use the dpirate parameter, not DpiRate, and the result is truncated. For
        // example, RowHeight 25 at dpirate 1.5 gives 37. Wrapping is enabled so that text fits the
        // taller rows.
        if (RowHeight > 0)
        {
            GridViewA.RowsDefaultCellStyle.WrapMode = DataGridViewTriState.True;

            foreach (DataGridViewRow s in GridViewA.Rows)
            {
                s.Height = (int)(RowHeight * dpirate);
            }
        }

        if (AdditionalColumn != null)
        {
            // Blocks the calling thread until the download ends. A failed download leaves the
            // image null.
            Image image = null;
            // The image is fetched once and shared as the empty-cell image of every image column
            // added below.
            try { image = GetImageFromUrl("https://images.example/uploads/default.png").Result; } catch { }
            foreach (string a in AdditionalColumn)
            {
                string b = a;
                try
                {
                    // The prefix selects the column kind. For example, "btnEdit" gives a button
                    // column named btnEdit whose header and empty-cell text are "Edit".
                    if (b.StartsWith("btn"))
                    {
                        DataGridViewButtonColumn dgvtBtn = new DataGridViewButtonColumn
                        {
                            HeaderText = b.Remove(0, 3)
                        };
                        dgvtBtn.DefaultCellStyle.NullValue = b.Remove(0, 3);
                        dgvtBtn.Name = b;
                        dgvtBtn.Width = 100;
                        GridViewA.Columns.Add(dgvtBtn);
                    }
                    else if (b.StartsWith("drop"))
                    {
                        // The combo items are fixed as c1, c2 and c3. For "dropCity" the header
                        // becomes 下拉选择 followed by "City".
                        DataGridViewComboBoxColumn dropBox = new DataGridViewComboBoxColumn();
                        dropBox.Items.AddRange(new string[] { "c1", "c2", "c3" });
                        dropBox.HeaderText = "下拉选择" + b.Remove(0, 4);
                        dropBox.Name = b;
                        dropBox.Width = 100;
                        GridViewA.Columns.Add(dropBox);
                    }
                    else if (b == "Img" || b.StartsWith("Img_"))
                    {
                        // Named "Img" or "Img_" followed by an existing column name.
                        DataGridViewImageColumn dvgtImg = new DataGridViewImageColumn
                        {
                            ImageLayout = DataGridViewImageCellLayout.Normal,
                            HeaderText = "图像",
                            Name = b,
                            Width = 150
                        };
                        dvgtImg.DefaultCellStyle.NullValue = image;
                        try
                        {
                            // For "Img_Photo" this yields "Photo". If that column exists, it is
                            // hidden and the image column is inserted at its index with its
                            // header. For exactly "Img", Remove(0, 4) throws, and the catch
                            // appends the column at the end instead.
                            b = b.Remove(0, 4);
                            if (GridViewA.Columns[b] != null)
                            {
                                GridViewA.Columns[b].Visible = false;
                                dvgtImg.HeaderText = GridViewA.Columns[b].HeaderText;
                                GridViewA.Columns.Insert(GridViewA.Columns[b].Index, dvgtImg);
                            }
                            else
                            {
                                GridViewA.Columns.Add(dvgtImg);
                            }
                        }
                        catch
                        {
                            GridViewA.Columns.Add(dvgtImg);
                        }
                    }
                    else
                    {
                        // Any other name becomes a plain text column whose name and header are
                        // both the given string.
                        GridViewA.Columns.Add(b, b);
                    }
                }
                catch { }
            }
        }

        if (NumberColumn != null)
        {
            // 处理列外观 may rename the entry, and its Item2 supplies the decimal places. When Item2 is
            // null or the call returns null, FormatNumber is used, so the default produces "N2".
            // Numeric columns are right-aligned.
            NumberColumn = NumberColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            foreach (var a in NumberColumn)
            {
                try
                {
                    var _ = a;
                    var b = DataGridViewCellExtensions.处理列外观(GridViewA, ref _);
                    int? c = b?.Item2;
                    if (GridViewA.Columns[_] != null
                        )
                    {
                        DataGridViewCellExtensions.DGV默认CellStyle(GridViewA, _, "N" + c.GetValueOrDefault(FormatNumber).ToString());
                        GridViewA.Columns[_].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                    }
                }
                catch { }
            }
        }

        if (ReadOnlyColumn != null)
        {
            ReadOnlyColumn = ReadOnlyColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            // Read-only is set per column after 处理列外观 resolves the name, which means a column can
            // be read-only inside an editable grid.
            foreach (var a in ReadOnlyColumn)
            {
                try
                {
                    var _ = a;
                    var b = DataGridViewCellExtensions.处理列外观(GridViewA, ref _);
                    if (GridViewA.Columns[_] != null
                        )
                    {
                        GridViewA.Columns[_].ReadOnly = true;
                    }
                }
                catch { }
            }
        }

        if (FrozenColumn != null)
        {
            FrozenColumn = FrozenColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            // Only names still in ColumnsA can be frozen, so hidden columns and columns added
            // through AdditionalColumn are skipped.
            foreach (var a in ColumnsA.Intersect(FrozenColumn.FilteredList()).ToList())
            {
                try
                {
                    var _ = a;
                    var b = DataGridViewCellExtensions.处理列外观(GridViewA, ref _);
                    if (GridViewA.Columns[_] != null)
                    {
                        GridViewA.Columns[_].Frozen = true;
                    }
                }
                catch { }
            }
        }

        if (BigFontColumn != null)
        {
            BigFontColumn = BigFontColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            // Same intersection rule as the frozen list. Matching columns get green 16-point Arial
            // Black text.
            foreach (var a in ColumnsA.Intersect(BigFontColumn.FilteredList()).ToList())
            {
                try
                {
                    var _ = a;
                    var b = DataGridViewCellExtensions.处理列外观(GridViewA, ref _);
                    if (GridViewA.Columns[_] != null)
                    {
                        GridViewA.Columns[_].DefaultCellStyle.ForeColor = Color.Green;
                        GridViewA.Columns[_].DefaultCellStyle.Font = new Font("Arial Black", 16);
                    }
                }
                catch { }
            }
        }

        if (StyleColumn != null)
        {
            StyleColumn = StyleColumn.ToList().Where(a => !string.IsNullOrWhiteSpace(a)).ToArray();
            // Only 处理列外观 is called here. Its return value is not used, so any effect comes from
            // that call alone.
            foreach (var a in StyleColumn)
            {
                try
                {
                    var _ = a;
                    var b = DataGridViewCellExtensions.处理列外观(GridViewA, ref _);

                }
                catch { }
            }
        }

        if (StyleColumns != null)
        {
            // Unlike ShowColumns, this list does not hide other columns. It makes each named
            // column visible and applies the same 比例, 颜色, 字体 and 对齐 rules. Entries whose 列名 is not
            // found are skipped.
            foreach (var a in StyleColumns)
            {
                try
                {
                    DataGridViewColumn column = GridViewA.Columns[a.列名];
                    if (column == null)
                        continue;
                    column.Visible = true;
                    if (a.比例 > 0)
                    {
                        column.FillWeight = Convert.ToSingle(a.比例);
                    }
                    if (a.颜色 != null)
                    {
                        column.HeaderCell.Style.BackColor = a.颜色.Value;
                        column.DefaultCellStyle.BackColor = a.颜色.Value;
                    }
                    if (a.字体 != null)
                    {
                        column.HeaderCell.Style.Font = a.字体;
                        column.DefaultCellStyle.Font = a.字体;
                    }

                    if (a.对齐 == (对齐)0)
                    {
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft;
                    }
                    else if (a.对齐 == (对齐)1)
                    {
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                    }
                    else if (a.对齐 == (对齐)2)
                    {
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                    }
                }
                catch { }
            }
        }

        try
        {
            // When no SortMode is passed, a DataTable source gets Automatic and any other bound
            // source gets Programmatic. An unbound grid, or an error here, ends up Automatic.
            if (!SortMode.HasValue && GridViewA.DataSource != null)
                SortMode = GridViewA.DataSource.GetType() == typeof(DataTable) ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.Programmatic;
        }
        catch { SortMode = DataGridViewColumnSortMode.Automatic; }
        for (int i = 0; i <= GridViewA.Columns.Count - 1; i++)
        {
            //排序功能
            GridViewA.Columns[i].SortMode = SortMode.GetValueOrDefault(DataGridViewColumnSortMode.Automatic);

            // Sort mode is applied to hidden columns too, but formatting, tooltip and translation
            // are skipped for them.
            if (!GridViewA.Columns[i].Visible)
            {
                continue;
            }

            if (NumberColumnEndwith != null)
            { //以结尾转为数值列
                // For example, with suffix "_amt" a column "Q1_amt" gets the N format, right
                // alignment and the header "Q1销售额". Replace swaps every occurrence of the suffix,
                // not only the trailing one.
                if (GridViewA.Columns[i].Name.EndsWith(NumberColumnEndwith))
                {
                    DataGridViewCellExtensions.DGV默认CellStyle(GridViewA, GridViewA.Columns[i].Name, "N" + FormatNumber.ToString());
                    GridViewA.Columns[i].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                    GridViewA.Columns[i].HeaderText = GridViewA.Columns[i].Name.Replace(NumberColumnEndwith, "销售额");
                }
            }
            //保存原始标题。自我修改可变
            string ColumnsText = GridViewA.Columns[i].HeaderText;
            // The tooltip keeps the header as it was before translation or display-name lookup
            // changes it.
            GridViewA.Columns[i].ToolTipText = ColumnsText;
            if (!GetDisplayNameOnly)
            { //语法翻译
                DORVOLIO.i18nExtensions.翻译替换相应语言标签DGV(Language, GridViewA.Columns[i], false);
            }
            if (AutoGenOtherCtrl)
            {
                var type = GridViewA.Columns[i].ValueType;
                // ValueType can be null. IsDateTimeType then returns false, and IsEnumType guards
                // against null, so neither branch fires.
                if (type.IsDateTimeType())
                {
                    GridViewA.Columns[i].CellTemplate.Style.BackColor = System.Drawing.Color.AliceBlue;
                }
                else if (type.IsEnumType())
                {
                    // Each visible enum-typed column appends two more combo columns. The loop
                    // bound is re-read on every pass, so the appended columns are also visited.
                    DataGridViewComboBoxColumn dropBox = new DataGridViewComboBoxColumn();
                    dropBox.Items.AddRange(new string[] { "c1", "c2", "c3" });
                    dropBox.HeaderText = "下拉选择2";
                    dropBox.Name = "btnModify3";
                    dropBox.Width = 100;
                    GridViewA.Columns.Add(dropBox);
                    DataGridViewComboBoxColumn bind = new DataGridViewComboBoxColumn()
                    {
                        HeaderText = "列名",
                        DataPropertyName = "数据源字段名",
                        DataSource = DataSourceList,
                        DisplayMember = "要显示的字段",
                        ValueMember = "要作为值的字段"
                    };
                    GridViewA.Columns.Add(bind);
                }
            }
        }

        try
        {
            // Only for bound sources that are not DataTables. Each visible header is looked up
            // through GetDisplayNameI on the source's type, and a blank result keeps the current
            // header.
            if (GridViewA.DataSource != null
                && GetDisplayNameOnly
                && GridViewA.DataSource.GetType() != typeof(DataTable))
            {
                for (int i = 0; i <= GridViewA.Columns.Count - 1; i++)
                {
                    //排序功能
                    GridViewA.Columns[i].SortMode = SortMode.GetValueOrDefault(DataGridViewColumnSortMode.Automatic);

                    if (!GridViewA.Columns[i].Visible)
                    {
                        continue;
                    }

                    //保存原始标题。自我修改可变
                    string ColumnsText = GridViewA.Columns[i].HeaderText;
                    ColumnsText = DORVOLIO.ObjectsExtensions.GetDisplayNameI(GridViewA.DataSource.GetType(), ColumnsText, null);
                    if (!string.IsNullOrWhiteSpace(ColumnsText))
                    {
                        GridViewA.Columns[i].HeaderText = ColumnsText;
                        GridViewA.Columns[i].ToolTipText = ColumnsText;
                    }

                }
            }
        }
        catch { }
        ///直接替换，原文不不能再用于翻译
        if (taxlist != null)
        {
            // A header such as "Tax2" is split into "Tax" and "2" and becomes "Tax" plus
            // taxlist[1].Tax times 100 and "%". For example, 0.13 gives "Tax13%". "Tax12" is
            // skipped because its prefix "Tax1" is not in the list, and "Tax0" indexes -1 and
            // throws, which the catch swallows.
            string[] xl = new string[] { "Base", "Tax", "Req" };
            foreach (DataGridViewColumn dc in GridViewA.Columns)
            {
                try
                {
                    string r = dc.HeaderText.Substring(dc.HeaderText.Length - 1, 1);
                    if (r.IsNum())
                    {
                        string cc = dc.HeaderText.ToString().Substring(0, dc.HeaderText.ToString().Length - 1);
                        if (xl.Contains(cc))
                        {
                            dc.HeaderText = string.Format($"{cc}{taxlist[r.ToInt() - 1].Tax * 100}%");
                            // The tag marks the header so that later translation leaves the
                            // computed tax label alone.
                            dc.Tag = "不翻译";//为HeaderText翻译准备
                        }
                    }
                }
                catch { }
            }
        }
        // Grid-wide flags are applied only after all column work. AutoSizeColumnsMode is set last,
        // so FillWeight values from the style lists take effect only if it is Fill.
        GridViewA.AllowUserToOrderColumns = true;//允许互换
        GridViewA.AllowUserToResizeColumns = true;//自由调整
        GridViewA.AllowUserToAddRows = AllowUserToAddRows;
        GridViewA.ReadOnly = IsReadOnly;
        GridViewA.SelectionMode = SelectionMode;
        GridViewA.ColumnHeadersVisible = ColumnHeadersVisible;
        GridViewA.AutoSizeColumnsMode = AutoSizeColumnMode;
        GridViewA.ResumeLayout();
    }

    private static bool IsNumber(this Type type) => FreeSqlGlobalExtensions.IsNumberType(type);
    /// <summary>
    /// Matches DateTime and nullable DateTime only. DateTimeOffset and other date types return
    /// false.
    /// </summary>
    private static bool IsDateTimeType(this Type type) => type == typeof(DateTime) || type == typeof(DateTime?) ? true : false;
    /// <summary>
    /// Compares BaseType with Enum, so a plain enum type matches, but a nullable enum does not,
    /// because its BaseType is ValueType.
    /// </summary>
    private static bool IsEnumType(this Type type) =>
        type == null ? false : type.BaseType == typeof(Enum) ? true : false;

    /// <summary>
    /// Parses with the current culture, so whether "1,5" counts as numeric depends on the thread's
    /// culture settings.
    /// </summary>
    private static bool IsNumeric(this string text) => double.TryParse(text, out _);
    private static bool IsInt(this string text) => int.TryParse(text, out _);
    private static bool IsDatetime(this string text) => DateTime.TryParse(text, out _);

    /// <summary>
    /// 指定列参数
    /// </summary>
    /// <param name="GridViewA"></param>
    public static void GenDgv(this DataGridView GridViewA)
    {
    }
}
