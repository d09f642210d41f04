' A generic report grid whose rows come from outside through 刷新数据 rather than from its own query.
' 初始化A sets only the title and the export handlers. 初始化B also stores the services, exposes the
' grid through __dgv单据 and reloads the date selector. The Load handler turns on double buffering.
' It also wires header sorting over whatever list 刷新数据 last supplied. Export can be started from
' either the date selector or the search bar.
Imports System.Runtime.CompilerServices
Imports DORVOLIO

Namespace tienda_Sql
Public Class UcOrmDgvT
    Friend _dataService As DORVOLIO.Services.ReportService
    Friend _state As DORVOLIO.Models.SessionState
    Friend _logger As Microsoft.Extensions.Logging.ILogger
    Friend _公共 As DORVOLIO.Services.GlobalValue
    Friend _mytitle = "业务员佣金结算"
    ''' <summary>
    ''' Declared without a type, so it is Object and CustomSort receives it late-bound. Only 刷新数据
    ''' assigns it.
    ''' </summary>
    Friend _itemList
    Public __dgv单据 As DataGridView
    ''' <summary>
    ''' Not assigned in the shown code, so it stays Nothing. It is used as the index argument for a
    ''' non-indexed property.
    ''' </summary>
    Private ReadOnly noIndex As Object()

    ''' <summary>
    ''' This route leaves the services and __dgv单据 unset, so it only suits callers that feed rows
    ''' through 刷新数据.
    ''' </summary>
    Friend Function 初始化A(mytitle As String) As String

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Me._mytitle = mytitle
        AddHandler UcSelectDate1.btnExportExcel.Click, Sub() 导出()
        AddHandler UcSearchBar1.btnExportExcel.Click, Sub() 导出()
        Return Me._mytitle
    End Function
    Friend Function 初始化B(dataService As DORVOLIO.Services.ReportService, 公共 As DORVOLIO.Services.GlobalValue, state As DORVOLIO.Models.SessionState, logger As Microsoft.Extensions.Logging.ILogger, mytitle As String) As String

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Me._dataService = dataService
        Me._公共 = 公共
        Me._state = state
        Me._logger = logger
        Me._mytitle = mytitle
        __dgv单据 = dgv单据
        Me.UcSelectDate1.Reload(Nothing, False, True, False)
        AddHandler UcSelectDate1.btnExportExcel.Click, Sub() 导出()
        AddHandler UcSearchBar1.btnExportExcel.Click, Sub() 导出()
        Return Me._mytitle
    End Function

    Public Sub 刷新数据(itemList)
        ' A Nothing argument keeps the previous rows. An empty list is still bound.
        If itemList Is Nothing Then Return
        Me._itemList = itemList
        dgv单据.DataSource = Me._itemList
    End Sub

    Private Sub 导出()
        Try
            ' Unlike the other report controls, this one passes dgvBottom as the last export
            ' argument instead of Nothing.
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", dgv单据, $"导出_{Me._mytitle}_" & Now, 1, False, False, False, False, "", dgvBottom)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me._mytitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub UcOrmDgvT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' DoubleBuffered is not public on DataGridView, so reflection is the way to set it.
        Dim doubleBufferedProp = dgv单据.GetType().GetProperty("DoubleBuffered", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        doubleBufferedProp.SetValue(dgv单据, True, noIndex)

        ' 方式1：直接调用扩展方法并添加自定义排序逻辑（推荐）
        dgv单据.DGV点击排序(DataGridViewColumnSortMode.Programmatic)

        dgv单据.DGV点击排序Handler(Sub(columnBindingName, sortMode, dgv)
                                     ' _itemList is read when the header is clicked, so sorting
                                     ' uses the latest list. Before any 刷新数据 call, Nothing is
                                     ' passed.
                                     dgv.DataSource = DORVOLIO.Services.ReportService.CustomSort(columnBindingName, sortMode = "asc", _itemList)
                                 End Sub)

    End Sub
End Class


End Namespace
