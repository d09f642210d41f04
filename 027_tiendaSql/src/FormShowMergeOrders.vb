' Window that shows a MiniProgramOrderDataService's merge-order list in a grid and passes each
' button press on to that service. The grid is bound to the service's _itemMergeList at load, so
' changes the service makes to the selection or merge reach the grid through binding rather than a
' reload here. The service instance given to the constructor is the state shared with the caller,
' and closing the form clears its ShowMergeOrders flag.
Imports System.ComponentModel
Imports tienda_Sql
Imports DORVOLIO.Services
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Public Class FormShowMergeOrders
    Inherits Form

    ''' <summary>
    ''' Each of these services is resolved from App.serviceProvider when an instance is built, and
    ''' GetRequiredService throws if the type is not registered.
    ''' </summary>
    Protected _restService As DORVOLIO.API.AppResService = App.serviceProvider.GetRequiredService(Of DORVOLIO.API.AppResService)
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)
    Protected _logger As ILogger(Of FormShowMergeOrders) = App.serviceProvider.GetRequiredService(Of ILogger(Of FormShowMergeOrders))
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)

    ''' <summary>
    ''' Load binds to this service and every handler calls it, so it must be non-null.
    ''' </summary>
    Public Sub New(dataService As MiniProgramOrderDataService)


        InitializeComponent()
        HiDpiForeachPanelControls(Me)
        Me.dataService = dataService

    End Sub

    Private Sub FormShowMergeOrders_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub FormShowMergeOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Binds the grid's DataSource to the service's _itemMergeList property with
        ' OnPropertyChanged updates, so a new list from the service reaches the grid.
        dgv单据.DataBindings.Add("DataSource", dataService, "_itemMergeList", False, DataSourceUpdateMode.OnPropertyChanged)
        ' The grid returned by the title helper replaces dgv单据. Amount is passed apart from the
        ' nine listed column names.
        dgv单据 = DORVOLIO.winformCtrl.MethodTransGridViewTitle(dgv单据, Nothing, {"Status", "MiniOrderId", "OrderDate", "CustomerName", "Adder", "Zip", "Qty", "Amount", "Remark"}, {"Amount"}, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.Fill, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)
    End Sub
    Private Sub FormShowMergeOrders_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Runs on every close, including the Escape key.
        dataService.ShowMergeOrders = False
    End Sub

    Private Sub btn全选_Click(sender As Object, e As EventArgs) Handles btn全选.Click
        dataService.合并单据选择("全选")
    End Sub

    Private Sub btn取消_Click(sender As Object, e As EventArgs) Handles btn取消.Click
        dataService.合并单据选择("取消")
    End Sub

    Private Sub btn反选_Click(sender As Object, e As EventArgs) Handles btn反选.Click
        dataService.合并单据选择("反选")
    End Sub

    ''' <summary>
    ''' Only the first entry of the merge list goes to WMS.
    ''' </summary>
    Private Sub btnWMS_Click(sender As Object, e As EventArgs) Handles btnWMS.Click
        单据转WMS(dataService._itemMergeList.First())
    End Sub

    Private Async Sub btn合并为一张_Click(sender As Object, e As EventArgs) Handles btn合并为一张.Click

        Await dataService.合并单据(True)


    End Sub

    Public Async Sub 单据转WMS(item As MiniOrders)
        ' An item goes on only if its Status is exactly "发送成功". Any other item gets a warning
        ' toast and nothing is sent.
        If Not item.Status.Equals("发送成功") Then
            Me.ToastWarning("不符合转WMS条件.")
            Exit Sub
        End If
        Dim r = Await dataService.单据转WMS(item, "WMS")

        MsgBox(If(r, "成功", "失败"))
        ' Reset runs after the message box is dismissed, whatever the result.
        dataService.Reset()
    End Sub

    Private dataService As MiniProgramOrderDataService
End Class
End Namespace
