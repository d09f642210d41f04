' Loads sales records for the date range chosen in UcSelectDate1 into dgv单据, with click-to-sort
' headers and Excel export. 初始化A stores the services, wires the search and export buttons of the
' date selector, and loads once. 初始化 replaces _itemList with each new result, and the sort
' callback reads it. Unlike the commission control, the grid gets no row colouring and no fixed
' column list.
Imports DORVOLIO

Namespace tienda_Sql
Public Class UcOrmDgvSalesRecord
    Friend _dataService As DORVOLIO.Services.ReportService
    Friend _state As DORVOLIO.Models.SessionState
    Friend _logger As Microsoft.Extensions.Logging.ILogger(Of FormSettlements)
    Friend _公共 As DORVOLIO.Services.GlobalValue
    Friend mytitle = "销售登记表"
    Friend _itemList As New List(Of Models.Entity.SalesRecord)
    ''' <summary>
    ''' Returns mytitle, so the caller receives this report's title.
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
        ' The first two values of Apply are the range bounds, passed with the all-dates checkbox
        ' state.
        Dim times = UcSelectDate1.Apply()
        '数据整理
        Me._itemList = Me._dataService.SalesRecord销售记录表(times(0), times(1), Nothing, UcSelectDate1.CheckBoxAllDates.Checked)
        ' An empty result is bound too, so no earlier rows remain.
        Me.dgv单据.DataSource = Me._itemList
        ' An empty result leaves the grid bound but unformatted, and no sort handler is added by
        ' this call.
        If Not Me._itemList.Any() Then Return
        ' No column lists are given here, so the formatting helper receives Nothing for them.
        Me.dgv单据 = winformCtrl.MethodTransGridViewTitle(Me.dgv单据, Nothing, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing,, "", DataGridViewAutoSizeColumnsMode.Fill)
        Me.dgv单据.DGV点击排序(DataGridViewColumnSortMode.Programmatic)

        ' 方式5：高级回调函数（提供更多控制）
        Me.dgv单据.DGV点击排序Handler(Sub(columnBindingName, sortMode, dgv)
                                          ' Any value other than "asc" sorts descending, always
                                          ' from the latest _itemList.
                                          dgv.DataSource = DORVOLIO.Services.ReportService.CustomSort(columnBindingName, sortMode = "asc", Me._itemList)
                                      End Sub)
    End Sub


    Private Sub 导出()
        Try
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", Me.dgv单据, $"导出_{Me.mytitle}_" & Now, 1, False, False, False, False, "", Nothing)
        Catch ex As Exception
            ' No logging happens here; the error message is only shown to the user.
            MessageBox.Show(ex.Message, Me.mytitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
End Class
End Namespace
