/*
 * Extension methods for WinForms grids and their cells. They read cell values without throwing,
 * set up columns and their appearance, and route grid and tab events to caller delegates. They
 * also move the current cell in an Excel-like way, export rows to a DataTable or a column-binding
 * list, and run an action over selected rows. The cell converters all start with IsNull, and the
 * numeric ones then check IsNumeric, so a bad value gives the default instead of an exception.
 * Column setup uses two text conventions: a header text ending in "#" marks a hidden column, and a
 * header text of "Separator" becomes a menu separator. DGV初始化列名 builds the columns from such a
 * dictionary, and DGV初始化显示列 can then sync each column's visibility with saved settings through its
 * callback.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Text;
using System.Windows.Forms;

namespace DORVOLIO
{
    public static class DataGridViewCellExtensions
    {
        /// <summary>
        /// A missing cell or a value that is null or DBNull counts as null. If reading Value
        /// throws, the result is false, so the cell is treated as holding a value.
        /// </summary>
        public static bool IsNull(this DataGridViewCell t)
        {
            try { return t?.Value == null || t.Value is DBNull; } catch (Exception) { return false; }
        }

        /// <summary>
        /// True only when the cell holds a value whose ToString is non-empty; a value whose text is
        /// an empty string gives false.
        /// </summary>
        public static bool IsNotNullNotEmpty(this DataGridViewCell t)
        {
            return !t.IsNull() && !string.IsNullOrEmpty(t.Value.ToString());
        }

        public static bool IsNotNull(this DataGridViewCell t)
        {
            return !t.IsNull();
        }

        /// <summary>
        /// Returns defaultValue when the cell is null or its text fails the IsNumeric check. If
        /// Convert.ToDecimal still throws, for example on an overflow, the catch also returns
        /// defaultValue.
        /// </summary>
        public static decimal ToDecimal(this DataGridViewCell t, decimal defaultValue=0)
        {
            try
            {
                return t.IsNumeric() ? Convert.ToDecimal(t.Value) : defaultValue;
            }
            catch
            {
                return defaultValue;
            }
        }

        /// <summary>
        /// Same guard as ToDecimal. A value that parses as a double but is out of Single range is
        /// handled by Convert.ToSingle, and anything it throws becomes defaultValue.
        /// </summary>
        public static float ToFloat(this DataGridViewCell t, float defaultValue = 0)
        {
            try
            {
                return t.IsNumeric() ? Convert.ToSingle(t.Value) : defaultValue;
            }
            catch
            {
                return defaultValue;
            }
        }

        public static double ToDouble(this DataGridViewCell t, double defaultValue = 0)
        {
            try
            {
                return t.IsNumeric() ? Convert.ToDouble(t.Value) : defaultValue;
            }
            catch
            {
                return defaultValue;
            }
        }

        /// <summary>
        /// Skips the IsNumeric check. Convert.ToBoolean gives false for a null value, accepts bool
        /// values and the strings "True" and "False", and throws on DBNull or on text such as "1";
        /// those throws return defaultValue.
        /// </summary>
        public static bool ToBool(this DataGridViewCell t, bool defaultValue = false)
        {
            try
            {
                return Convert.ToBoolean(t.Value);
            }
            catch
            {
                return defaultValue;
            }
        }

        /// <summary>
        /// Convert.ToInt32 rounds a double value to the nearest even integer, so 3.7 becomes 4 and
        /// 2.5 becomes 2. A string such as "3.7" passes IsNumeric but makes Convert.ToInt32 throw,
        /// so it yields defaultValue.
        /// </summary>
        public static int ToInt(this DataGridViewCell t, int defaultValue = 0)
        {
            try
            {
                return t.IsNumeric() ? Convert.ToInt32(t.Value) : defaultValue;
            }
            catch
            {
                return defaultValue;
            }
        }

        /// <summary>
        /// A null or DBNull cell gives defaultValue; any other value goes through Convert.ToString.
        /// </summary>
        public static string ToString_(this DataGridViewCell t, string defaultValue = "")
        {
            try
            {
                return !t.IsNull() ? Convert.ToString(t.Value) : defaultValue;
            }
            catch
            {
                return defaultValue;
            }
        }

        /// <summary>
        /// Parses the cell text with NumberStyles.Any and en-US number rules, so "1,234.5", "(12)"
        /// and "$5" all count as numeric. The later Convert.ToXxx call uses the current culture and
        /// may still throw; the callers catch that.
        /// </summary>
        private static bool IsNumeric(this DataGridViewCell t, bool 检测负号后缀 = false)
        {
            try
            {
                if (t.IsNull())
                {
                    return false;
                }
                // ToString_ re-checks IsNull, but it can't return the default here because the
                // null case was already rejected above.
                string str = t.ToString_("");
                if (str.Length > 0)
                {
                    // Only when the flag is set is text with a trailing minus, such as "12-",
                    // rejected before parsing.
                    if (检测负号后缀 && str.EndsWith("-"))
                    {
                        return false;
                    }
                    else
                    {
                        double des = 0;
                        var culture = new CultureInfo("en-US", true);
                        return double.TryParse(str, NumberStyles.Any, culture.NumberFormat, out des);
                    }
                }
                return false;
            }
            catch
            {
                return false;
            }
        }

        
        /// <summary>
        /// Prefixes each header with a spreadsheet-style letter and a dot, so the third column
        /// "Qty" becomes "C.Qty". The counter advances for every column, including those whose
        /// header already contains "." and is left unchanged, so letters stay tied to column
        /// position. Any exception is swallowed.
        /// </summary>
        public static void ShowRowNumber(this DataGridView dgv, bool allcols = false)
        {
            try
            {
                int begin = 0;
                // 增加 HeaderText 水平方向 自动排序 序号.表头名称

                foreach (DataGridViewColumn item in dgv.Columns)
                {
                    // The counter is incremented before use, so numbering starts at 1 ("A"), which
                    // NumberToLetter requires; 0 would give an empty string.
                    begin++;
                    //序号
                    if (item.GetType().GetProperty("HeaderText") != null)
                    {
                        if (!item.HeaderText.Contains("."))
                        {
                            item.HeaderText = NumberToLetter(begin) + "." + item.HeaderText;
                        }
                    }
                }
            }
            catch
            {
            }
        }
        /// <summary>
        /// 数字转大写字母
        /// </summary>
        /// <param name="index"></param>
        /// <returns></returns>
        private static string NumberToLetter(int index)
        {
            int int_temp = index;
            string letter = string.Empty;
            while (int_temp > 0)
            {
                // Bijective base 26. For 27: num1 = 26 % 26 = 0 gives 'A', int_temp = 27 / 26 = 1,
                // then num1 = 0 gives 'A' again, so the result is "AA". For 26: num1 = 25 gives
                // 'Z' and int_temp = 1 / 26 = 0, so the result is "Z". Zero or negative input
                // returns an empty string.
                var num1 = (int_temp - 1) % 26;
                letter = Convert.ToChar(65 + num1).ToString() + letter;
                // Subtracting num1 before dividing makes the division exact. Taking the remainder
                // of index - 1 is what lets 26 map to "Z" rather than carry into a new digit.
                int_temp = (int_temp - num1) / 26;
            }
            return letter;
        }

        /// <summary>
        /// 设置datagridview控件启用双缓冲
        /// </summary>
        /// <param name="dgv">需要设置的datagridview控件</param>
        public static void SetDoubleBuffered(this DataGridView dgv)
        {
            // DoubleBuffered is a protected member of Control, so it is reached by reflection with
            // BindingFlags.NonPublic and set on the instance.
            Type dgvType = dgv.GetType();
            PropertyInfo pi = dgvType.GetProperty("DoubleBuffered",
              BindingFlags.Instance | BindingFlags.NonPublic);
            pi.SetValue(dgv, true, null);
        }

        #region 根据小数的位数，指示要保留到几位小数
        /// <param name="ColumnOne">datagridview的列</param>
        /// <param name="DiamelBits">如果-1则不指定保留的小数位数
        /// 根据小数的位数，指示要保留到几位小数
        /// </param>
        public static void SetCellFormat(this DataGridViewColumn ColumnOne, int DiamelBits)
        {
            if (ColumnOne == null) return;
            // -1 clears the format so values show with their default formatting. Any other value
            // builds a standard numeric format: 2 gives "N2", which shows 1234.5 as "1,234.50" in
            // the current culture.
            if (DiamelBits == -1)
            {
                ColumnOne.DefaultCellStyle.Format = string.Empty;
            }
            else
            {
                ColumnOne.DefaultCellStyle.Format = "N" + DiamelBits.ToString();
            }
        }
        #endregion

        #region 设置每一列在表的点击排序效果，必须设置此种模式才有效
        /// <summary>
        /// A null column is ignored. The default mode, NotSortable, turns header-click sorting off
        /// when no mode is given.
        /// </summary>
        public static void DGV排序(this DataGridViewColumn ColumnOne, DataGridViewColumnSortMode 排序 = DataGridViewColumnSortMode.NotSortable)
        {
            if (ColumnOne == null) return;
            ColumnOne.SortMode = 排序;
        }
        #endregion

        #region 将datagridview中每一列的排序方式设置成手动排序
        /// <summary>
        /// Programmatic is the mode that dgvColHeaderMouseClick and dgv_ColumnHeaderMouseClick
        /// check for, so calling this first is what makes their sorting take effect.
        /// </summary>
        public static void DGV点击排序(this DataGridView GridViewA, DataGridViewColumnSortMode 排序 = DataGridViewColumnSortMode.Programmatic)
        {
            foreach (DataGridViewColumn c in GridViewA.Columns)
            {
                c.DGV排序(排序);
            }
        }
        #endregion

        #region 将指定的Handler添加到DataGridView的CellClick事件
        public static void DGV点击Handler(this DataGridView dgv, string columnName, Action<Object> CustomSort)
        {
            // Header clicks give RowIndex -1 and are ignored. The handlers are added,
            // never removed, so calling this twice runs CustomSort twice.
            dgv.CellClick += (s1, e1) => { if (e1.RowIndex >= 0)
                    CustomSort(
                        dgv.Rows[e1.RowIndex]
                        .Cells[columnName]
                        .Value
                        ); };
        }
        #endregion

        #region 将指定的Handler添加到DataGridView的CellContentDoubleClick事件
        /// <summary>
        /// Passes the value of the named column in the double-clicked row to the delegate. It does
        /// not check RowIndex the way DGV点击Handler does.
        /// </summary>
        public static void DGV双击Handler(this DataGridView dgv, string columnName, Action<Object> CustomSort)
        {
            dgv.CellContentDoubleClick += (s1, e1) =>
                    CustomSort(
                        dgv.Rows[e1.RowIndex]
                        .Cells[columnName]
                        .Value
                        );
        }
        #endregion


        #region 将指定的Handler添加到TabControl的Tab切换事件
        /// <summary>
        /// The delegate receives SelectedIndex boxed as an object, not the TabPage; it is -1 when
        /// no tab is selected.
        /// </summary>
        public static void TabControl切换TabHandler(this TabControl tabControl, Action<Object> ActionTabIndexChanged)
        {
            tabControl.SelectedIndexChanged += (s1, e1) =>
                    ActionTabIndexChanged(
                        tabControl.SelectedIndex
                        );
        }
        #endregion

        #region 将指定的Handler添加到DataGridView的ColumnHeaderMouseClick事件
        /// <summary>
        /// Each call adds another handler, so calling it twice runs the sort twice on each header
        /// click.
        /// </summary>
        public static void DGV点击排序Handler(this DataGridView GridViewA, Action<string, string, DataGridView> CustomSort)
        {
            GridViewA.ColumnHeaderMouseClick += (s1, e1) =>
                    dgvColHeaderMouseClick(GridViewA, e1, CustomSort);
        }
        #endregion

        #region 对DataGridView的右键的Handler做批量管理
        /// <summary>
        /// Every cell mouse click, with any button and including header cells, is forwarded with
        /// its event args; the delegate must check the button and the indexes itself.
        /// </summary>
        public static void DGV右键Handler(this DataGridView GridViewA, Action<DataGridViewCellMouseEventArgs, DataGridView> CustomSort)
        {
            GridViewA.CellMouseClick += (s1, e1) => CustomSort(e1, GridViewA);
        }
        #endregion

        /// <summary>
        /// Writing the message to the console marks the DataError as handled by a subscriber, so
        /// the grid does not show its own error dialog.
        /// </summary>
        public static void DGV_DataErrorHandler(this DataGridView GridViewA)
        {
            GridViewA.DataError += (s1, e1) => Console.WriteLine(e1.Exception.Message);
        }
        /// <summary>
        /// Only columns in Programmatic sort mode react. The sort key is DataPropertyName when it
        /// is set, otherwise the column Name. Any exception from the delegate or the indexing is
        /// swallowed.
        /// </summary>
        public static void dgvColHeaderMouseClick(this DataGridView dgv, DataGridViewCellMouseEventArgs e, Action<string, string, DataGridView> CustomSort)
        {
            try
            {
                if (dgv.Columns[e.ColumnIndex].SortMode == DataGridViewColumnSortMode.Programmatic)
                {
                    var columnName = string.IsNullOrEmpty(dgv.Columns[e.ColumnIndex].DataPropertyName) ? dgv.Columns[e.ColumnIndex].Name : dgv.Columns[e.ColumnIndex].DataPropertyName;
                    // Clicks cycle the glyph: None or Ascending asks for "desc" and shows
                    // Descending, and Descending asks for "asc". The first click on a column
                    // therefore sorts descending. The delegate runs before the glyph is changed.
                    switch (dgv.Columns[e.ColumnIndex].HeaderCell.SortGlyphDirection)
                    {
                        case SortOrder.None:
                        case SortOrder.Ascending:
                            CustomSort(columnName, "desc", dgv);
                            dgv.Columns[e.ColumnIndex].HeaderCell.SortGlyphDirection = SortOrder.Descending;
                            break;
                        case SortOrder.Descending:
                            CustomSort(columnName, "asc", dgv);
                            dgv.Columns[e.ColumnIndex].HeaderCell.SortGlyphDirection = SortOrder.Ascending;
                            break;
                    }
                }
            }
            catch
            { }
        }

        #region BindingList 排序
        /// <summary>
        /// Sorts in place by copying the items to a list, ordering them through an OrderBy overload
        /// that takes the property name and !ascSort, then clearing and re-adding. The query is
        /// only run by ToList, before Clear, so if ordering throws, the exception is swallowed and
        /// the list keeps its old contents.
        /// </summary>
        public static void Sort<T>(this BindingList<T> bindingList, string property, bool ascSort) where T : class
        {
            try
            {
                try
                {
                    var queryable = bindingList.ToList().AsQueryable();
                    var query = queryable.OrderBy(property, !ascSort);           // here still Type T reflected, not just what is assignable from object

                    var list = query.ToList();
                    // Clear and each Add raise BindingList change notifications, so a bound grid
                    // refreshes as the items come back.
                    bindingList.Clear();
                    // add back
                    list.ForEach(a => bindingList.Add(a));
                }
                catch
                { }
            }
            finally
            {
            }

        }
        #endregion



        #region 设置 DataGridView 可编辑列

        /// <summary>
        ///  设置 DataGridView 可编辑列
        /// </summary>
        /// <param name="GridViewA">input </param>
        /// <returns></returns>
        /// <remarks>
        /// </remarks>
        public static DataGridView MethodGridViewEditColumns(this DataGridView GridViewA, List<win.DgvColumns> EditColumns = null)
        {
            // Layout is suspended while many columns change and resumed at the end. Nothing
            // between the two calls escapes the try blocks, so ResumeLayout always runs.
            GridViewA.SuspendLayout();
            if (EditColumns != null)
            {
                // With a list, every column is first made read-only, so only the listed columns
                // end up editable.
                foreach (DataGridViewColumn item in GridViewA.Columns)
                {
                    try
                    {
                        item.ReadOnly = true;
                    }
                    catch (Exception)
                    {
                    }

                }
                // Names that match no column are skipped. A listed column with a colour gets that
                // colour on both its header and its cells.
                foreach (var item in EditColumns)
                {
                    try
                    {
                        if (GridViewA.Columns[item.列名] != null)
                        {
                            GridViewA.Columns[item.列名].ReadOnly = false;
                            if (item.颜色 != null)
                            {

                                GridViewA.Columns[item.列名].HeaderCell.Style.BackColor = item.颜色.Value;
                                GridViewA.Columns[item.列名].DefaultCellStyle.BackColor = item.颜色.Value;

                            }
                        }
                    }
                    catch (Exception)
                    {

                    }

                }

            }
            else
            {
                // 所有列设置成可编辑
                foreach (DataGridViewColumn item in GridViewA.Columns)
                {
                    try
                    {
                        if (item.ReadOnly)
                        {
                            item.ReadOnly = false;
                        }
                    }
                    catch (Exception)
                    {
                    }
                }
            }


            GridViewA.ResumeLayout();
            return GridViewA;
        }
        #endregion

        #region 获取指定列的当前单元格的内容

        /// <summary>
        /// 获取指定列的当前单元格的内容
        /// </summary>
        /// <param name="dgv"></param>
        /// <param name="columnName">列名</param>
        /// <param name="AutoGetPreRowWhenIsNewRow">如果判断到当前行为新建行,可以获取上一个行的指定列的当前单元格</param>
        /// <returns>当前单元格的内容,若获取过程发生异常或当前单元格为空返回null</returns>
        public static object 当前单元格(this DataGridView dgv, string columnName, bool AutoGetPreRowWhenIsNewRow = false)
        {
            // Returns the value in the named column of the current row, or null when there are no
            // rows, the column is missing or anything throws.
            try
            {
                if (dgv.RowCount == 0)
                    return null;
                if (dgv.CurrentCell == null)
                {
                    // Setting CurrentCell moves the grid's selection and can raise its selection
                    // events; it is not a read-only lookup.
                    dgv.CurrentCell = dgv.Rows[0].Cells[columnName];
                }
                if (AutoGetPreRowWhenIsNewRow)
                {//判断是否新行，导致抛异常
                    // When the current row is the empty new-entry row and is not the first row,
                    // CurrentCell moves up one row, so the value comes from the last real row.
                    if (dgv.CurrentRow.IsNewRow && dgv.CurrentRow.Index > 0)
                    {
                        dgv.CurrentCell = dgv.Rows[dgv.CurrentRow.Index - 1].Cells[columnName];
                    }
                }
                return dgv.Rows[dgv.CurrentCell.RowIndex].Cells[columnName].Value;
            }
            catch (Exception)
            {
                return null;
            }
        }
        #endregion

  
      

        #region  获取原有列名的集合

        /// <summary>
        /// <para>获取原有列名的集合</para>
        /// </summary>
        /// <param name="ColumnNames"></param>
        /// <returns>原有列名的集合,去除空和格式化信息。</returns>
        public static IEnumerable<string> FilteredList(this string[] ColumnNames)
        {
            // Each entry is cut at the first '|', so "Qty|20|Red" yields "Qty". Entries without
            // '|' and empty strings come back unchanged, and the sequence is produced lazily as it
            // is enumerated.
            foreach (var ColumnName in ColumnNames)
            {
                var ColumnName2 = ColumnName;
                var fields2 = ColumnName.Split('|');
                if (fields2.Length > 1)
                {
                    ColumnName2 = fields2[0];
                }
                yield return ColumnName2;
            }
        }

        #endregion



        #region 处理列外观

        /// <summary>
        /// 处理列外观
        /// </summary>
        /// <param name="GridViewA">数据源</param>
        /// <param name="ColumnName">列名</param>
        /// <returns>返回是否压缩列,1表示是,0表示否,没有压缩计划</returns>
        public static (string ColumnName, int? needConvert)? 处理列外观(this DataGridView GridViewA, ref string ColumnName)
        {
            // ColumnName is a pipe-separated spec: name, fill weight, colour name, font size,
            // alignment and a number, for example "Price|30|LightYellow|9|right|1". Through ref,
            // the caller's variable becomes the bare name even when no such column exists.
            var fields = ColumnName.Split('|');
            if (fields.Length > 1)
            {
                ColumnName = fields[0];
            }
            // An unknown column returns null and changes nothing. A known one is made visible, and
            // only the fields that are present and valid are applied.
            if (GridViewA.Columns[ColumnName] != null)
            {
                GridViewA.Columns[ColumnName].Visible = true;
                // FillWeight sets a share of the width relative to the other Fill columns, not an
                // absolute percent.
                if (fields.Length > 1 && fields[1].IsNum() == true)
                    GridViewA.Columns[ColumnName].FillWeight = Convert.ToSingle(fields[1]);//显示宽度的百分比

                if (fields.Length > 2 && !string.IsNullOrEmpty(fields[2]))
                {
                    GridViewA.Columns[ColumnName].HeaderCell.Style.BackColor = Color.FromName(fields[2]); //背景颜色
                    GridViewA.Columns[ColumnName].DefaultCellStyle.BackColor = Color.FromName(fields[2]);
                }
                if (fields.Length > 3 && !string.IsNullOrEmpty(fields[3]) && fields[3].IsNum())
                {
                    var t = Convert.ToSingle(fields[3]);
                    GridViewA.Columns[ColumnName].HeaderCell.Style.Font = new Font("Arial Black", t); //字号
                    GridViewA.Columns[ColumnName].DefaultCellStyle.Font = new Font("Arial Black", t);
                }
                if (fields.Length > 4 && !string.IsNullOrEmpty(fields[4]))
                {
                    // The comparison ignores case. Any text other than "left" or "right" centres
                    // the cells.
                    if (fields[4].ToLower() == "left")
                        GridViewA.Columns[ColumnName].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft;//居左
                    else if (fields[4].ToLower() == "right")
                        GridViewA.Columns[ColumnName].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;//居右
                    else
                        GridViewA.Columns[ColumnName].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;//居中
                }
                // The sixth field comes back as the int in the tuple. Fewer than six fields, or a
                // sixth that fails the IsNum check, return the name with null.
                if (fields.Length > 5 && fields[5].IsNum())
                {
                    return (ColumnName, Convert.ToInt32(fields[5]));
                }
                return (ColumnName, null);
            }
            return null;
        }
        #endregion

        #region 获取列的可见性
        /// <summary>
        /// 获取列的可见性
        /// </summary>
        /// <param name="GridViewA">控件</param>
        /// <param name="ColumnName">列名</param>
        /// <param name="defaultValue">设置一个默认值，当GridViewA没有列时这个值为准</param>
        /// <returns></returns>
        public static bool GetColumnVisible(this DataGridView GridViewA, string ColumnName, bool defaultValue = false)
        {
            // An unknown column returns defaultValue instead of throwing.
            if (GridViewA.Columns[ColumnName] != null)
            {
                return GridViewA.Columns[ColumnName].Visible;
            }

            return defaultValue;
        }
        #endregion


        #region DataGridView 初始化(GridViewInit) WinForm场景

        /// <summary>
        /// DataGridView 初始化(GridViewInit)
        /// </summary>
        /// <param name="DataGridViewInit1">DataGridView</param>
        ///  <param name="dpi缩放">显示尺寸一致</param>
        /// <param name="GVName">DataGridView名称</param>
        /// <param name="GVReadOnly">不可编辑模式</param>
        /// <param name="GV起点">起始点位置</param>
        /// <param name="GV尺寸">Size</param>
        /// <param name="GVAnchor">锚定上下左右</param>
        /// <param name="GV选择器宽">行头宽度,为0时隐藏行头</param>
        /// <param name="GV行高度">行高度</param>
        /// <param name="GV字号">字号</param>
        /// <param name="GV单行选择">单行选择</param>
        /// <remarks>
        ///  GridViewInit(GridView1, "gridview1");
        /// </remarks>
        public static DataGridView initGV(this DataGridView DataGridViewInit1, 
            string GVName, 
            bool GVReadOnly = true, 
            Point? GV起点=null, Size? GV尺寸=null,double dpi缩放=1,

            AnchorStyles GVAnchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right,

            int GV选择器宽 = 41,
            int GV行高度 = 23,
            int GV字号 = 8,
            bool GV单行选择 = true)

        {
            // A null location defaults to (16, 30) and a null size to 260 x 412, both before
            // scaling.
            if (GV起点 == null)
            {
                GV起点 = new Point(16, 30);
            }
            if (GV尺寸 == null)
            {
                GV尺寸 = new Size(260, 412);
            }



            // A new grid replaces the one passed in, so the caller's instance is not changed and
            // the return value must be used and added to a form.
            DataGridViewInit1 = new DataGridView()
            { 
                Anchor = GVAnchor,
                AllowDrop = true,
                ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize,
            };
            // Location, size, margins, row header width and row height are multiplied by the scale
            // factor and rounded. With a factor of 1.5 the default location becomes (24, 45) and
            // the size 390 x 618. The font size is not scaled.
            DataGridViewInit1.Location = new Point(Convert.ToInt32(GV起点.Value.X * dpi缩放), Convert.ToInt32(GV起点.Value.Y * dpi缩放));
            DataGridViewInit1.Size = new Size(Convert.ToInt32(GV尺寸.Value.Width * dpi缩放), Convert.ToInt32(GV尺寸.Value.Height * dpi缩放));
            DataGridViewInit1.Margin = new Padding(Convert.ToInt32(4d * dpi缩放), Convert.ToInt32(3d * dpi缩放), Convert.ToInt32(4d * dpi缩放), Convert.ToInt32(3d * dpi缩放));
            DataGridViewInit1.Name = GVName;
            // A width of 0 hides the row headers and leaves their width unchanged.
            if (GV选择器宽 == 0)
            {
                DataGridViewInit1.RowHeadersVisible = false;
            }
            else
            {
                DataGridViewInit1.RowHeadersWidth = Convert.ToInt32(GV选择器宽 * dpi缩放);
            }
            DataGridViewInit1.RowTemplate.Height = Convert.ToInt32(GV行高度 * dpi缩放);

            DataGridViewInit1.Font = new Font("Arial", GV字号);

            DataGridViewInit1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
            DataGridViewInit1.ReadOnly = GVReadOnly;


            // A read-only grid also locks column reordering, resizing, and adding or deleting
            // rows; an editable grid allows all of them.
            DataGridViewInit1.AllowUserToOrderColumns = !GVReadOnly;//意味着如果是true，显示模式下允许用户重排列顺序
            DataGridViewInit1.AllowUserToResizeColumns = !GVReadOnly;//意味着如果是true，显示模式下允许用户重设列大小
            DataGridViewInit1.AllowUserToResizeRows = !GVReadOnly;//意味着如果是true，显示模式下允许用户重设行大小
            DataGridViewInit1.AllowUserToAddRows = !GVReadOnly;
            DataGridViewInit1.AllowUserToDeleteRows = !GVReadOnly;
            if (GV单行选择)
            {
                DataGridViewInit1.SelectionMode = DataGridViewSelectionMode.FullRowSelect;//参见get/set/Display方法，意味着click一行其他行不选中
            }



            return DataGridViewInit1;
        }
        #endregion

        #region 获取第一个可见列
        /// <summary>
        /// 获取第一个可见列
        /// </summary>
        /// <returns></returns>
        public static int 获取第一个可见列(this DataGridView GridViewA)
        {
            // Scans the cells of the current row left to right and returns the first index that is
            // visible and not read-only, or -1 if there is none. CurrentRow must not be null.
            for (int j = 0; j < GridViewA.ColumnCount; j++)
            {
                if (GridViewA[j, GridViewA.CurrentRow.Index].Visible && !GridViewA[j, GridViewA.CurrentRow.Index].ReadOnly)
                {
                    return j;
                }
            }
            return -1;
        }
        #endregion
        #region  Excel编辑模式
        /// <summary>
        /// Excel编辑模式
        /// </summary>
        public static void Excel编辑模式(this DataGridView GridViewA, ref int 第一个可见列, Func<bool> funcAddItem, Func<string, bool> funcMessage)
        {
            // 进入一列最后单元格后，按下回车，来到下一行首列，如无新行，添加新行并定位到首列。
            // 如不存在可编辑单元格，在窗口状态栏提示“当前无可用单元格”,并不动作
            if (GridViewA.CurrentCell == null) { funcMessage("当前无可用单元格"); return; }
            // The first editable column index is cached through ref; a value of -1 makes it be
            // computed once from the current row.
            int currentColumnIndex = GridViewA.CurrentCell.ColumnIndex;
            int 行号 = GridViewA.CurrentRow.Index;
            if (第一个可见列 == -1)
            {
                第一个可见列 = 获取第一个可见列(GridViewA);
            }

            // On the last column of the last row, a new row is added only if the row's first
            // editable cell is filled. Otherwise focus goes back to that cell and a message is
            // shown. Exceptions here are reported through funcMessage rather than thrown.
            if (currentColumnIndex == GridViewA.Columns.Count - 1 && 行号 == GridViewA.Rows.Count - 1)
            {
                try
                {
                    // A null Value counts as empty here.
                    if (string.IsNullOrEmpty(GridViewA[第一个可见列, GridViewA.CurrentRow.Index].Value?.ToString()))
                    {
                        GridViewA.CurrentCell = GridViewA[第一个可见列, GridViewA.CurrentRow.Index];
                        funcMessage("本行第一单元格为空,继续编辑第一个单元格");
                        return;
                    }

                    // funcAddItem must add a row to the grid, because the next line moves to index
                    // + 1 and throws if no row is there; that throw is turned into a message.
                    funcAddItem();
                    GridViewA.CurrentCell = GridViewA[第一个可见列, GridViewA.CurrentRow.Index + 1];
                }
                catch (Exception e)
                {
                    funcMessage(e.Message);
                    return;
                }
            }
            else
            {
                if (currentColumnIndex == (GridViewA.Columns.Count - 1))
                {
                    // On the last column of any other row, focus wraps to the first editable
                    // column of the next row.
                    GridViewA.CurrentCell = GridViewA[第一个可见列, GridViewA.CurrentRow.Index + 1];//换行
                }
                else
                {
                    // Otherwise focus moves to the next visible, editable cell to the right. If
                    // none exists, the current cell stays where it is.
                    for (int i = currentColumnIndex + 1; i < GridViewA.ColumnCount; i++)
                    {
                        if (GridViewA[i, GridViewA.CurrentRow.Index].Visible &&
                            !GridViewA[i, GridViewA.CurrentRow.Index].ReadOnly)
                        {
                            GridViewA.CurrentCell = GridViewA[i, GridViewA.CurrentRow.Index];
                            break;
                        }
                    }
                }
            }
        }

        #endregion

        #region 表头的点击排序效果带字符图标
        /// <summary>
        /// Same glyph cycle as dgvColHeaderMouseClick, but the delegate gets false for descending
        /// and true for ascending, and its result is ignored. There is no try/catch, so exceptions
        /// reach the caller.
        /// </summary>
        public static void dgv_ColumnHeaderMouseClick(this DataGridView dgv, DataGridViewCellMouseEventArgs e, Func<string, bool, bool> funcCustomSort)
        {
            if (dgv.Columns[e.ColumnIndex].SortMode == DataGridViewColumnSortMode.Programmatic)
            {
                var columnName = string.IsNullOrEmpty(dgv.Columns[e.ColumnIndex].DataPropertyName) ? dgv.Columns[e.ColumnIndex].Name : dgv.Columns[e.ColumnIndex].DataPropertyName;

                switch (dgv.Columns[e.ColumnIndex].HeaderCell.SortGlyphDirection)
                {
                    case SortOrder.None:
                    case SortOrder.Ascending:
                        funcCustomSort(columnName, false);
                        dgv.Columns[e.ColumnIndex].HeaderCell.SortGlyphDirection = SortOrder.Descending;
                        break;
                    case SortOrder.Descending:
                        funcCustomSort(columnName, true);
                        dgv.Columns[e.ColumnIndex].HeaderCell.SortGlyphDirection = SortOrder.Ascending;
                        break;
                }
            }
        }
        #endregion

        #region DataGridView  Convert DataTable 数据源 ToDataTable 注意这种方式，可能导致excel导出的中间档色彩显示不正常。
        /// <summary>
        /// 处理结果数据集合
        /// </summary>
        /// <param name="dgv"></param>
        /// <returns></returns>
        public static DataTable ToDataTable(this DataGridView dgv, bool OnlyVisible = true, bool GetHeaderText = true)
        {
            // Builds a DataTable whose columns follow the grid's column order, not DisplayIndex.
            // With OnlyVisible set, hidden columns and rows are left out. The new-entry row is
            // always skipped.
            var result = new DataTable();
            // Build the Columns.
            foreach (var column in dgv.Columns.Cast<DataGridViewColumn>().Where(c => !OnlyVisible || c.Visible).Select(c => c))
            {
                // A column without a ValueType becomes a string column. Nullable types such as
                // int? are reduced to their underlying type, because DataColumn does not accept
                // Nullable types.
                Type colType = column.ValueType ?? System.Type.GetType("System.String");
                Type u = Nullable.GetUnderlyingType(colType);
                colType = u ?? colType;
                // The conditional binds looser than ??, so with GetHeaderText false the name is
                // Name, or HeaderText if Name is null.
                var colName = GetHeaderText ? column.HeaderText : column.Name ?? column.HeaderText;
                try
                {
                    result.Columns.Add(colName, colType ?? System.Type.GetType("System.String"));
                }
                catch (Exception e)
                {
                    // A repeated column name is added again with a random suffix from 0 to 98, for
                    // example "Qty_42". Any other exception leaves that column out.
                    if (e.HResult == -2146232030)//column '{0}' already belongs to this DataTable
                    {
                        var result2 = new Random();
                        var index = result2.Next(0, 99);
                        result.Columns.Add(string.Format("{0}_{1}", colName, index), colType ?? System.Type.GetType("System.String"));
                    }
                }

            }
            // Build the rows.
            foreach (var row in dgv.Rows.Cast<DataGridViewRow>().Where(r => !r.IsNewRow && (!OnlyVisible || r.Visible)))
            {
                // Each row is added as an object array in column order, with null values stored as
                // DBNull so typed columns accept them.
                result.Rows.Add(row.Cells.Cast<DataGridViewCell>().Where(c => !OnlyVisible || c.Visible).Select(c => c.Value ?? DBNull.Value).ToArray());
            }

            return result;
        }
        #endregion

        #region 获取原始列集合
        /// <summary>
        /// 获取原始列集合
        /// </summary>
        /// <param name="dgv"></param>
        /// <returns></returns>
        public static string DGV获取原始列集合(this DataGridView dgv)
        {
            // Builds one text entry per column in the form {\Name\,\Header\}, and appends "#" to
            // the header of hidden columns. For example, a hidden column "qty" with header
            // "Quantity" gives {\qty\,\Quantity#\},. The "#" matches the hidden-column marker that
            // DGV初始化列名 reads.
            string ccls = string.Empty;
            foreach (DataGridViewColumn col in dgv.Columns)
            {
                ccls = ccls.AddNewLineText(@"{\" + col.Name + @"\," + @"\" + col.HeaderText + (col.Visible == true ? "" : "#") + @"\},", true);
            }
            return ccls;
        }



        /// <summary>
        /// 获取原始列集合 MiniExcel 绑定属性
        /// </summary>
        /// <param name="dgv"></param>
        /// <returns>
        /// 列名对象，用于转为GridView对象时进行数据绑定.
        /// 1、采用这种手动绑定的方式可以完成字符串转换为数值类型的问题, 并兼容 EPPlus.SaveAs方法（所有类型为string）和导出效率，
        /// 2、如果数据源是一个动态类型时，需要解决的通用方案 使用 MiniExcel 的 CustomProperty 特性进行转型 引用对应的CustomPropertyType 来进行处理。
        /// </returns>
        public static List<win.DgvColumnBinding> DGV获取原始列Binding集合(this DataGridView dgv)
        {
            // Returns one binding per column, copying its name, header, visibility, width,
            // read-only flag, style, data property, type, display index and fill weight. As a side
            // effect it writes C# class source to the debug output. The class is named after the
            // grid and has one attributed property per column.
            List<win.DgvColumnBinding> dgvColumnBindings = new();
            var tempClassCodes = new StringBuilder();
            tempClassCodes.AppendLine("// ********************************** \r\n// Example Software 示例科技 \r\n// 作者：Sample Author\r\n// e-mail:author@example.com \r\n// **********************************\r\n");

            tempClassCodes.AppendLine("using MiniExcelLibs.Attributes;\r\nusing System;\r\nusing System.ComponentModel;\r\n");
            tempClassCodes.AppendLine("namespace DORVOLIO.win");
            tempClassCodes.AppendLine("{\r\n");

            tempClassCodes.AppendLine("  public class " + dgv.Name);
            tempClassCodes.AppendLine("    {");

            foreach (DataGridViewColumn col in dgv.Columns)
            {
                dgvColumnBindings.Add(new win.DgvColumnBinding
                {
                    Name = col.Name,
                    HeaderText = col.HeaderText,
                    Visible = col.Visible,
                    Width = col.Width,
                    ReadOnly = col.ReadOnly,
                    DefaultCellStyle = col.DefaultCellStyle,
                    DataPropertyName = col.DataPropertyName,
                    ValueType = col.ValueType,
                    DisplayIndex = col.DisplayIndex,
                    FillWeight = col.FillWeight
                });
                tempClassCodes.AppendLine("          /// <summary>\r\n          /// " + col.HeaderText + "\r\n          /// </summary>\r\n");
                tempClassCodes.AppendLine("          " + @"[DisplayName(""" + col.HeaderText + @""")]");
                tempClassCodes.Append("          ");
                #region 测试注释用法 [ExcelColumn(Name= "Age",Width=122,Format ="yyyyMMdd",Index=2,Ignore=false)] 
                // The attribute includes only what differs from the default. For example, a hidden
                // column with data property "qty", format "N2", width 80 and display index 3 gives
                // [ExcelColumn(Name = "qty", Format = "N2", Width = 80, Ignore = true, Index =
                // 3)].
                tempClassCodes.Append("[ExcelColumn(");
                if (!string.IsNullOrEmpty(col.DataPropertyName)) tempClassCodes.Append(@"Name = """ + col.DataPropertyName + @""", ");
                if (!string.IsNullOrEmpty(col.DefaultCellStyle.Format)) tempClassCodes.Append(@"Format = """ + col.DefaultCellStyle.Format + @""", ");
                if (col.Width != 100) tempClassCodes.Append($"Width = {col.Width}, ");
                if (!col.Visible) tempClassCodes.Append($"Ignore = {(!col.Visible).ToString().ToLower()}, ");
                tempClassCodes.Append($"Index = {col.DisplayIndex}");

                tempClassCodes.Append(")]\r\n");
                #endregion

                #region 简化版
                // Each property takes the column Name and a type name from ConventTypeName, so an
                // Int32 column with the name Qty becomes "public int Qty { get; set; }".
                tempClassCodes.AppendLine("          " + $"public {ConventTypeName(col.ValueType)} {col.Name} {{ get; set; }}" + "\r\n");
                #endregion

            }
            tempClassCodes.AppendLine("    }");
            tempClassCodes.AppendLine("}");
            System.Diagnostics.Debug.WriteLine(tempClassCodes.ToString());
            return dgvColumnBindings;
        }


        /// <summary>
        /// https://learn.microsoft.com/zh-cn/dotnet/api/system.type.gettypecode#remarks
        /// </summary>
        /// <param name="valueType"></param>
        /// <returns></returns>
        public static string ConventTypeName(Type valueType)
        {
            // Maps a column type to a type keyword: Int32 gives "int", Single gives "float",
            // Boolean gives "bool", and a null type gives "string". Any other type name is
            // lowercased, so String gives "string", Decimal gives "decimal" and Double gives
            // "double".
            return valueType?.Name switch
            {
                nameof(Int32) => nameof(Int32).ToString().Replace(nameof(Int32), "int"),
                nameof(Single) => nameof(Single).ToString().Replace(nameof(Single), "float"),
                nameof(Boolean) => nameof(Boolean).ToString().Replace(nameof(Boolean), "bool"),
                null => nameof(String).ToString().Replace(nameof(String), "string"),

                _ => valueType.Name.ToLower(),
            };
        }
        #endregion

        #region 原始列名初始化
        /// <summary>
        /// 原始列名初始化
        /// </summary>
        /// <param name="dgv"></param>
        /// <returns>若无异常返回 <see langword="null"/></returns>
        public static string DGV初始化列名(this DataGridView dgv, Dictionary<string, string> cols, Action<string> exceptionAction = null)
        {
            // Rebuilds the columns from a key-to-header dictionary in its enumeration order. It
            // returns null on success; on failure it passes the exception message to
            // exceptionAction and also returns it, and any columns already added remain.
            try
            {
                dgv.Columns.Clear();
                foreach (var col in cols)
                {
                    // Every "#" is removed from the header text, not just a trailing one, so
                    // "Qty#" shows as "Qty" while the original value still decides visibility
                    // below.
                    dgv.Columns.Add(col.Key, col.Value.Replace("#", ""));
                }

                //千万不要放到一起做 visible = XX 顺序问题 rowheight 是什么导致了显示不完全,跟行高度有关,这个是行头的高度,所以调用此代码的话尽量别用修改行高的方法了,如果用一样的设置修改行高和设置列可见性,那么显示是正常的
                foreach (var col in cols)
                {
                    // A column is hidden only when its header text ends with "#"; every other
                    // column, including "Separator", is visible. This loop must stay separate from
                    // the add loop above, because setting visibility while the columns are still
                    // being added gives incomplete display tied to the header row height.
                    dgv.Columns[col.Key].Visible = !col.Value.EndsWith("#") || col.Value == "Separator";
                }
            }
            catch (Exception e)
            {
                exceptionAction?.Invoke(e.Message);
                return e.Message;
            }
            return null;
        }
        #endregion 
        #region 默认菜单批量添加
        /// <summary>
        /// 显示列
        /// </summary>
        /// <param name="显示列toolStripMenuItem"></param>
        /// <returns>最大的可见列的略引，用于重新排序</returns>
        public static int DGV初始化显示列(this DataGridView dgv, ToolStripDropDownButton 显示列toolStripMenuItem, string cfg_name, string cfg_col, Func<string, string, bool, bool> load_configLocal, Action<ToolStripMenuItem> toolMenuClick, EventHandler eventHandler = null, int index = -1)
        {
            //增加显示列菜单

            var retval = 0;//最大的可见列的略引，用于重新排序

            // Rebuilds the "show columns" dropdown. Each column becomes a check item, except
            // "Separator" headers, which become separators and keep their current visibility.
            显示列toolStripMenuItem.DropDownItems.Clear();
            foreach (DataGridViewColumn col in dgv.Columns)
            {
                ToolStripMenuItem 列toolmenu;

                var name = col.HeaderText.ToString();
                if (name == "Separator")
                {
                    显示列toolStripMenuItem.AddMenuSeparator();
                    continue;
                }
                else
                {
                    列toolmenu = new ToolStripMenuItem(name);
                }

                //toolstrip元素的Name ，用于提供一个显示列特征集合的唯一的标识，设置menu toolstrip Name属性
                var gridtoolstrip_menu_name = cfg_name + "-Row-" + col.Name.ToString();

                // The item name joins cfg_name, "-Row-" and the column Name, so grid "orders" with
                // column "qty" gives "orders-Row-qty".
                列toolmenu.Name = gridtoolstrip_menu_name;
                bool col_visible = Convert.ToBoolean(col.Visible);

                // The callback gets that item name, cfg_col plus the header text, and the column's
                // current visibility as the fallback. Its answer becomes the check state and then
                // the column's visibility, so saved settings override the designer value.
                列toolmenu.Checked = load_configLocal(gridtoolstrip_menu_name, cfg_col + name, col_visible);

                //设置界面列的显示性质
                col.Visible = 列toolmenu.Checked;

                显示列toolStripMenuItem.AddMenuAndHandler(列toolmenu, eventHandler, index, toolMenuClick);

                // Columns are walked in index order, so the returned value is the index of the
                // last visible column. With columns 1 and 3 visible the result is 3. It is 0 both
                // when no column is visible and when only column 0 is.
                if (col.Visible == true)
                {
                    retval = col.Index;
                }
            }
            return retval;
        }


        /// <summary>
        /// 批量添加显示列菜单并添加委托
        /// </summary>
        /// <param name="dgv"></param>
        /// <param name="显示列toolStripMenuItem"></param>
        /// <param name="cfg_name"></param>
        /// <param name="cfg_col"></param>
        /// <param name="load_configLocal"></param>
        /// <param name="toolMenuClick"></param>
        /// <param name="index"></param>
        /// <returns>最大的可见列的略引，用于重新排序</returns>
        public static int DGV初始化显示列(this DataGridView dgv, ToolStripMenuItem 显示列toolStripMenuItem, string cfg_name, string cfg_col, Func<string, string, bool, bool> load_configLocal, Action<ToolStripMenuItem> toolMenuClick, EventHandler eventHandler = null, int index = -1)
        {
            //增加显示列菜单

            var retval = 0;//最大的可见列的略引，用于重新排序

            // Same flow as the ToolStripDropDownButton overload above, for a menu item that holds
            // the column list.
            显示列toolStripMenuItem.DropDownItems.Clear();
            foreach (DataGridViewColumn col in dgv.Columns)
            {
                ToolStripMenuItem 列toolmenu;

                var name = col.HeaderText.ToString();
                if (name == "Separator")
                {
                    显示列toolStripMenuItem.AddMenuSeparator();
                    continue;
                }
                else
                {
                    列toolmenu = new ToolStripMenuItem(name);
                }

                //toolstrip元素的Name ，用于提供一个显示列特征集合的唯一的标识，设置menu toolstrip Name属性
                var gridtoolstrip_menu_name = cfg_name + "-Row-" + col.Name.ToString();

                列toolmenu.Name = gridtoolstrip_menu_name;
                bool col_visible = Convert.ToBoolean(col.Visible);

                列toolmenu.Checked = load_configLocal(gridtoolstrip_menu_name, cfg_col + name, col_visible);

                //设置界面列的显示性质
                col.Visible = 列toolmenu.Checked;

                显示列toolStripMenuItem.AddMenuAndHandler(列toolmenu, eventHandler, index, toolMenuClick);

                if (col.Visible == true)
                {
                    retval = col.Index;
                }
            }
            return retval;
        }

        #endregion 
        #region 批量选择执行功能

        /// <summary>
        /// 批量选择执行功能
        /// </summary>
        /// <param name="dgv"></param>
        /// <param name="actionDoSomething"></param>
        /// <param name="progressBar1"></param>
        /// <param name="all">强制执行全部</param>
        public static bool DGV批量选择执行(this DataGridView dgv, Action<DataGridViewRow> actionDoSomething, ProgressBar progressBar1 = null, bool all = false)
        {
            // The selected-row count is read before branching, so actions that change the
            // selection do not change how many rows the progress bar expects.
            int cnt = dgv.DGV选择行数();
            if (dgv.RowCount > 0 & all)
            {
                // With all set, the action runs on every entry in Rows without progress reporting;
                // this includes the new-entry row when the grid shows one.
                dgv.Rows.Cast<DataGridViewRow>().ToList().ForEach(actionDoSomething);
                return true;
            }
            else if (dgv.RowCount > 0 && cnt > 0)
            {
                if (progressBar1 != null)
                {
                    progressBar1.Value = 0;
                    progressBar1.Maximum = cnt;
                    progressBar1.Visible = true;
                }

                // Selected rows are processed in ascending index order, not selection order.
                // DoEvents runs before each action, so the UI repaints and can handle input while
                // the batch is running.
                foreach (DataGridViewRow row in dgv.SelectedRows.Cast<DataGridViewRow>().OrderBy(r => r.Index))
                {
                    if (progressBar1 != null)
                    {
                        // The guard keeps Value from going past Maximum, which the ProgressBar
                        // would reject with an exception.
                        if (progressBar1.Maximum >= (progressBar1.Value + 1))
                        {
                            progressBar1.Value += 1;
                        }
                    }
                    System.Windows.Forms.Application.DoEvents();
                    actionDoSomething(row);
                }
                if (progressBar1 != null)
                {
                    progressBar1.Visible = false;
                }
                return true;
            }
            else
            {
                // Returns false when the grid is empty, or when nothing is selected and all is
                // false; the action is not run.
                return false;
            }
        }
        #endregion

        #region 选择行数和
        /// <summary>
        /// Counts the rows whose state includes Selected. In cell-selection mode, a row with only
        /// some of its cells selected is not counted.
        /// </summary>
        public static int DGV选择行数(this DataGridView dgv) => dgv.Rows.GetRowCount(DataGridViewElementStates.Selected);
        #endregion

        #region 当前Cell
        /// <summary>
        /// Looks up the named entry in the current row's Cells; it throws if there is no current
        /// row.
        /// </summary>
        public static DataGridViewCell DGV当前Cell(this DataGridView dgv, string rowname) => dgv.CurrentRow.Cells[rowname];
        /// <summary>
        /// Index-based form of the lookup above; it also needs a current row.
        /// </summary>
        public static DataGridViewCell DGV当前Cell(this DataGridView dgv, int rowNumber) => dgv.CurrentRow.Cells[rowNumber];
        #endregion

        #region 默认单元格格式


        /// <summary>
        /// DGV默认设置
        /// </summary>
        public static void DGV默认CellStyle(this DataGridView dgv, string columnsname, string formatString) => dgv.Columns[columnsname].DefaultCellStyle.Format = formatString;


        /// <summary>
        /// DGV默认设置
        /// </summary>
        public static void DGV默认CellStyle(this DataGridView dgv, int columnsNumber, string formatString) => dgv.Columns[columnsNumber].DefaultCellStyle.Format = formatString;
        #endregion


        #region C# 判断datagridview某一行是否显示在可是区域内

        /// <summary>
        /// <para>判断datagridview某一行是否显示在可是区域内</para>
        /// 废弃的场景：
        ///  if (dataGridView.SelectedRows.Count > 0)
        ///{ 
        ///  MyRow = dataGridView.SelectedRows[0];
        ///}
        /// </summary>
        /// <param name="row"></param>
        /// <returns></returns>
        public static bool RowIsVisible(this DataGridViewRow row)
        {
            // A row counts as visible only if its index falls in the range of fully shown rows,
            // starting at the first displayed cell's row. With the first shown row at 10 and 5
            // rows fully shown, rows 10 to 14 count. A partly cut-off row does not count, and the
            // grid must have a displayed cell.
            DataGridView dgv = row.DataGridView;
            int firstVisibleRowIndex = dgv.FirstDisplayedCell.RowIndex;
            int lastVisibleRowIndex = firstVisibleRowIndex
                                      + dgv.DisplayedRowCount(false) - 1;

            return row.Index >= firstVisibleRowIndex &&
                  row.Index <= lastVisibleRowIndex;
        }
        #endregion


        /// <summary>
        /// 作成 添加列 的复合方法
        ///  Name,HeaderText,FillWeight,DataPropertyName,ReadOnly,Visible
        ///  dgv.Columns.Add("图形号", "图形号");
        ///        clms_map.ForEach(a => 
        ///         {
        ///          var clm =  new System.Windows.Forms.DataGridViewColumn(a1.Value == "" ? a.Key : a.Value) { DataPropertyName = a.Key, MinimumWidth = 80, FillWeight = 100 };
        ///             dgv.Columns.Add(clm);
        ///         });
        /// </summary>
        public static void 添加列(this DataGridView dgv, string Name, string HeaderText = null, string DataPropertyName = null, float FillWeight = 100, bool IsReadOnly = true, bool Visible = true, DataGridViewAutoSizeColumnMode AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells,string Format=null)
        {
            // Builds a text-box column whose DataPropertyName and HeaderText fall back to Name
            // when null. Its default AutoSizeMode, DisplayedCells, overrides the grid's Fill mode,
            // so FillWeight has an effect only when Fill is passed.
            var clm = new DataGridViewTextBoxColumn()
            {
                DataPropertyName = DataPropertyName ?? Name,
                FillWeight = FillWeight,
                Name = Name,
                HeaderText = HeaderText ?? Name,
                ReadOnly = IsReadOnly,
                Visible = Visible,
                AutoSizeMode = AutoSizeMode
            };
            // An empty or null Format leaves the column's default formatting unchanged.
            if (!string.IsNullOrEmpty(Format))
            {
                clm.DefaultCellStyle.Format = Format;
            }
            dgv.Columns.Add(clm);
        }

    }
}
