' Loads salesperson commission settlements for the date range chosen in UcSelectDate1, shows them
' in dgv单据 with colour per row, and exports the grid to Excel. 初始化A stores the services, sets up
' the date selector, wires its search button to 初始化 and its export button to 导出, then runs a first
' load. 初始化 keeps the latest result in _itemList. The header-sort callback re-sorts that list and
' rebinds it. 行着色 must then run again, because rebinding creates new rows.
Imports DORVOLIO
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Public Class UcOrmDgv
    Friend _dataService As DORVOLIO.Services.ReportService
    Friend _state As DORVOLIO.Models.SessionState
    Friend _logger As Microsoft.Extensions.Logging.ILogger(Of FormSettlements)
    Friend _公共 As DORVOLIO.Services.GlobalValue
    Friend mytitle = "业务员佣金结算"
    Friend _itemList As New List(Of Models.Entity.Settlements)
    ''' <summary>
    ''' Returns mytitle, so the caller receives this report's title; it also loads the grid once
    ''' before any search click.
    ''' </summary>
    Friend Function 初始化A(dataService As DORVOLIO.Services.ReportService, 公共 As DORVOLIO.Services.GlobalValue, state As DORVOLIO.Models.SessionState, logger As Microsoft.Extensions.Logging.ILogger(Of FormSettlements)) As String
        Me._dataService = dataService
        Me._公共 = 公共
        Me._state = state
        Me._logger = logger


        Me.UcSelectDate1.Reload(Nothing, False, True, False)
        AddHandler UcSelectDate1.btnSearch.Click, Sub() 初始化()
        AddHandler UcSelectDate1.btnExportExcel.Click, Sub() 导出()

        初始化()

        Return mytitle
    End Function

    Private Sub 初始化()
        ' The first two values of Apply are passed as the range bounds, together with the state of
        ' the all-dates checkbox.
        Dim times = UcSelectDate1.Apply()
        '数据整理
        Me._itemList = Me._dataService.Settlements佣金报表(times(0), times(1), Nothing, UcSelectDate1.CheckBoxAllDates.Checked, "全部", "无", "*")
        ' Binding must come first, because the colouring below needs the rows to exist; an empty result is bound too,
        ' so no earlier rows remain.
        Me.dgv单据.DataSource = Me._itemList
        ' With no rows, column formatting, sort wiring and colouring are skipped for this load.
        If Not Me._itemList.Any() Then Return
        ' The first array names the bound columns to show, and the second names the four money
        ' columns. The grid reference is replaced by the returned grid.
        Me.dgv单据 = winformCtrl.MethodTransGridViewTitle(Me.dgv单据, Nothing, {"SettlementID|10", "SettlementDate",
                                                          "OrderType", "OrderTotal", "Received", "Commission", "Arrears", "EmployeeName",
                                                          "RemindDate", "SettlementEmployeeName", "EmployeeName", "Remark", "Review"},
                                                          {"OrderTotal", "Received", "Commission", "Arrears"}, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing,, "", DataGridViewAutoSizeColumnsMode.Fill)
        Me.dgv单据.DGV点击排序(DataGridViewColumnSortMode.Programmatic)

        ' 方式5：高级回调函数（提供更多控制）
        Me.dgv单据.DGV点击排序Handler(Sub(columnBindingName, sortMode, dgv)
                                          ' Any sortMode other than "asc" sorts descending. The
                                          ' source is always _itemList, the most recent search
                                          ' result.
                                          dgv.DataSource = DORVOLIO.Services.ReportService.CustomSort(columnBindingName, sortMode = "asc", Me._itemList)
                                          行着色(Me.dgv单据)
                                      End Sub)

        ' A header click rebinds the grid, and 行着色 reapplies the colours by bound item.
        行着色(Me.dgv单据)
    End Sub


    ''' <summary>
    ''' Only rows bound to a Settlements item that has a color change. The selection background is
    ''' set to white so the coloured text stays readable when the row is selected.
    ''' </summary>
    Private Sub 行着色(grid As DataGridView)
        For Each row As DataGridViewRow In grid.Rows
            Dim item = TryCast(row.DataBoundItem, Models.Entity.Settlements)
            If item IsNot Nothing AndAlso item.color.HasValue Then
                row.DefaultCellStyle.ForeColor = item.color.Value
                row.DefaultCellStyle.SelectionForeColor = item.color.Value
                row.DefaultCellStyle.SelectionBackColor = Color.White
            End If
        Next
    End Sub

    Private Sub 导出()
        Try
            ' The file name joins the title with Now in its default string form. Export reads the
            ' grid as displayed, so the current sort order is kept.
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", Me.dgv单据, $"导出_{Me.mytitle}_" & Now, 1, False, False, False, False, "", Nothing)
        Catch ex As Exception
            ' If no logger was given, the ?. skips logging, and the message box still shows.
            Me._logger?.LogError(ex, "Excel export failed")
            MessageBox.Show("导出失败: " & ex.Message, Me.mytitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
End Class
End Namespace
