using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO.win;

namespace DORVOLIO.Winforms;

/// <summary>
/// GenDgv and GenDgvEdit as the list forms call them by name: the grid's data, the columns shown (in order, each
/// "name|weight|color|fontSize|align"), the ones hidden, the number columns and the grid's look, handed on to the
/// full GenDgv above. isFirstLoad scales the grid to the screen's DPI the first time, as the positional calls
/// pass it.
/// </summary>
public static partial class FormExtensions
{
    public static void GenDgv(this DataGridView dgv,
        string[] ignore = null,
        string[] columns = null,
        string[] headerText = null,
        bool headerTextI18n = false,
        string[] formatRMB = null,
        int num = 2,
        DataGridViewContentAlignment align = DataGridViewContentAlignment.MiddleCenter,
        DataGridViewSelectionMode dgvSelectedModel = DataGridViewSelectionMode.FullRowSelect,
        bool haveCheckBox = false,
        DataGridViewAutoSizeColumnsMode autoSizeColumns = DataGridViewAutoSizeColumnsMode.None,
        string[] dgvState = null,
        bool isFirstLoad = true,
        bool addDefaultValueWhenEmpty = false,
        object dataSource = null,
        object ds = null)
    {
        GenDgv(dgv, ignore, columns ?? headerText, formatRMB, null, num, null, null, null, "", autoSizeColumns, null, 1, null, null, 0, false, null, null,
            dgvSelectedModel, true, false, isFirstLoad, dataSource ?? ds, defaultAlignment: align);
        // dgvState: the widths ("name|width") the columns were left at.
        if (dgvState != null)
            foreach (var state in dgvState.Where(a => a != null))
            {
                var fields = state.Split('|');
                if (dgv.Columns[fields[0]] is DataGridViewColumn column && fields.Length > 1 && int.TryParse(fields[1], out var width))
                    column.Width = dgv.ToRealDpi(width);
            }
        if (headerTextI18n)
            foreach (DataGridViewColumn column in dgv.Columns)
                column.HeaderText = column.HeaderText.ToI18nText();
        // A check column in front lets the user tick rows; it is bound to nothing.
        if (haveCheckBox && dgv.Columns[选择列] == null)
            dgv.Columns.Insert(0, new DataGridViewCheckBoxColumn { Name = 选择列, HeaderText = "", Width = dgv.ToRealDpi(30), ReadOnly = false });
    }

    /// <summary>The check column GenDgv adds in front when asked for one (haveCheckBox).</summary>
    public const string 选择列 = "选择";

    /// <summary>GenDgv over a list of T; with no data the grid still shows T's columns.</summary>
    public static void GenDgv<T>(this DataGridView dgv,
        string[] ignore = null,
        string[] formatRMB = null,
        int num = 2,
        DataGridViewContentAlignment align = DataGridViewContentAlignment.MiddleCenter,
        DataGridViewSelectionMode dgvSelectedModel = DataGridViewSelectionMode.FullRowSelect,
        bool haveCheckBox = false,
        bool isFirstLoad = true,
        object DataSource = null) =>
        dgv.GenDgv(ignore: ignore, formatRMB: formatRMB, num: num, align: align, dgvSelectedModel: dgvSelectedModel, haveCheckBox: haveCheckBox,
            isFirstLoad: isFirstLoad, dataSource: DataSource ?? new List<T>());

    public static void GenDgvEdit(this DataGridView dgv,
        string[] ignore = null,
        string[] columns = null,
        string[] numberColumns = null,
        string[] additionalColumns = null,
        int formatNumber = 2,
        bool isFirstLoad = true,
        object dataSource = null,
        object datasource = null,
        object ds = null,
        object itemList = null,
        object itemLits = null,
        bool isItemListNotNull = false,
        int frozen = 0,
        int frozenColumns = 0,
        DataGridViewAutoSizeColumnsMode autoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill,
        float fillWeight = 0,
        int rowHeadersWidth = 0,
        DataGridViewSelectionMode selectionMode = DataGridViewSelectionMode.CellSelect,
        DataGridViewCellStyle defaultCellStyle = null,
        DataGridViewContentAlignment? columnHeaderHorizontalAlignment = null,
        Color? columnHeaderBackColor = null,
        bool readOnlyButtonColumn = true,
        bool readOnlyNumberColumn = false,
        bool enableEdit = true)
    {
        var data = dataSource ?? datasource ?? ds ?? itemList ?? itemLits;
        // isItemListNotNull: the list is given even while empty, so it is bound as it is.
        if (data == null && isItemListNotNull) return;
        GenDgvEdit(dgv, ignore, columns, numberColumns, additionalColumns, formatNumber, null, null, null, "", autoSizeColumnsMode, null, 1, null, null, 0, false, null, null,
            selectionMode, !enableEdit, false, isFirstLoad, data);
        if (fillWeight > 0)
            foreach (DataGridViewColumn column in dgv.Columns)
                if (columns == null || !columns.Any(a => a != null && a.Split('|')[0] == column.Name && a.Contains('|')))
                    column.FillWeight = fillWeight;
        if (rowHeadersWidth > 0) dgv.RowHeadersWidth = dgv.ToRealDpi(rowHeadersWidth);
        if (defaultCellStyle != null) dgv.DefaultCellStyle = defaultCellStyle;
        if (columnHeaderHorizontalAlignment.HasValue) dgv.ColumnHeadersDefaultCellStyle.Alignment = columnHeaderHorizontalAlignment.Value;
        if (columnHeaderBackColor.HasValue)
        {
            dgv.EnableHeadersVisualStyles = false;
            dgv.ColumnHeadersDefaultCellStyle.BackColor = columnHeaderBackColor.Value;
        }
        foreach (DataGridViewColumn column in dgv.Columns)
        {
            if (column is DataGridViewButtonColumn) column.ReadOnly = readOnlyButtonColumn;
            else if (readOnlyNumberColumn && numberColumns != null && numberColumns.Any(a => a != null && a.Split('|')[0] == column.Name)) column.ReadOnly = true;
        }
        // The first visible columns stay in place while the grid scrolls sideways.
        var frozenCount = frozen > 0 ? frozen : frozenColumns;
        foreach (var column in dgv.Columns.Cast<DataGridViewColumn>().Where(a => a.Visible).OrderBy(a => a.DisplayIndex).Take(frozenCount))
            column.Frozen = true;
    }

    /// <summary>GenDgvEdit over a list of T; with no data the grid still shows T's columns.</summary>
    public static void GenDgvEdit<T>(this DataGridView dgv, int frozen = 0, bool isFirstLoad = true, object datasource = null) =>
        dgv.GenDgvEdit(frozen: frozen, isFirstLoad: isFirstLoad, dataSource: datasource ?? new List<T>());

    /// <summary>
    /// GenDgvEdit with the data first: the columns shown, then either the number columns (names) or the styled
    /// columns (DgvColumns); with enableEdit false the grid is read-only.
    /// </summary>
    public static void GenDgvEdit(this DataGridView dgv, bool IsFirstLoad, object ItemList, string[] editColums = null, IEnumerable numberColumns = null, bool enableEdit = true)
    {
        var styles = numberColumns as List<DgvColumns>;
        GenDgvEdit(dgv, null, editColums, numberColumns as string[], null, 2, null, null, null, "", DataGridViewAutoSizeColumnsMode.Fill, null, 1, null, null, 0, false,
            null, styles, DataGridViewSelectionMode.CellSelect, !enableEdit, false, IsFirstLoad, ItemList);
    }
}
