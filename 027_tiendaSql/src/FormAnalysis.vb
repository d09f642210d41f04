' Loads order analysis rows for the dates chosen in UcSelectDate1, filtered by the search box text
' and the 合并ToolStripMenuItem check, shows them in a grid and exports that grid to Excel. Loading
' runs when the form loads, when the selector's search button is clicked and whenever the menu
' check is toggled. The fetched list is kept in a field, so a column header click re-sorts that
' list and rebinds the grid without querying again.
Imports DORVOLIO
Imports DORVOLIO.Services

Namespace tienda_Sql
Public Class FormAnalysis


    Protected _公共 As GlobalValue
    Protected _state As DORVOLIO.Models.SessionState

    Protected _dataService As ReportService
    ''' <summary>
    ''' Last rows fetched by 初始化; the sort handler reads this list, so it has to be set before any
    ''' header click.
    ''' </summary>
    Protected _itemlist As List(Of DORVOLIO.Models.Entity.OrdersAnalysis)

    Public Sub New(ByVal 公共 As GlobalValue, ByVal state As DORVOLIO.Models.SessionState, ByVal reportService As ReportService)

        ' 这个调用是设计器所必需的.
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化.
        _公共 = 公共
        _state = state
        _dataService = reportService

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Mono lays the menu's search box out as wide as its text, 1 px while empty (what was typed was not seen, and Home
        ' or End in it hung the program): its text box keeps the designer's width.
        ToolStripTextBox1.TextBox.MinimumSize = New Size(100, 0)
    End Sub

    Private Sub FormAnalysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UcSelectDate1.Reload(Nothing, False, True, True)
        AddHandler UcSelectDate1.btnSearch.Click, Sub(a, b) 初始化()
        AddHandler UcSelectDate1.btnExportExcel.Click, Sub(a, b) 导出()

        初始化()
    End Sub
    Private Sub 初始化()
        Dim BDates = UcSelectDate1.Apply(True)
        ' Passes the first two values from Apply, plus the current search text and check state, on
        ' every reload.
        _itemlist = _dataService.单据区域分析(BDates(0), BDates(1), ToolStripTextBox1.Text, 合并ToolStripMenuItem.Checked, False)

        dgv区域分析.DataSource = _itemlist

        dgv区域分析 = winformCtrl.MethodTransGridViewTitle(dgv区域分析, {"OrderID"}, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.Fill, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)
        ' The grid is rebound on each reload, so the visibility of OrderDate is set again after
        ' binding.
        dgv区域分析.Columns("OrderDate").Visible = Not 合并ToolStripMenuItem.Checked

        dgv区域分析.DGV点击排序(DataGridViewColumnSortMode.Programmatic)
        dgv区域分析.DGV点击排序Handler(Sub(columnBindingName, sortMode, dgv)
                                      ' The ascending flag is True only when sortMode is exactly
                                      ' "asc"; any other value passes False.
                                      dgv.DataSource = ReportService.CustomSort(Of DORVOLIO.Models.Entity.OrdersAnalysis)(columnBindingName, sortMode = "asc", _itemlist, Nothing)
                                  End Sub)
    End Sub

    Private Sub 导出()
        Try
            '导出excel
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", dgv区域分析, "区域分析_" & Now, 1, False, False, False, False, "", Nothing)
        Catch ex As Exception
            ' Export errors are shown in a message box rather than escaping the click handler.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub 合并ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 合并ToolStripMenuItem.Click
        合并ToolStripMenuItem.Checked = Not 合并ToolStripMenuItem.Checked
        ' 初始化 runs next and sets this visibility again after it rebinds the grid.
        dgv区域分析.Columns("OrderDate").Visible = Not 合并ToolStripMenuItem.Checked
        初始化()
    End Sub
End Class
End Namespace
