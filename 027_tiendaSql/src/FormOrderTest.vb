' Provides a test form for order lines: it loads the lines for the order ID in NumOrderID into
' UcOrderDetails1 and its buttons add ten lines for the product found by FindProduct1, remove up
' to five lines, save them or reload them. A separate test inserts 1000 rows in batches through
' the session's FreeSql instance and shows the progress on ProgressBar1. The services are resolved
' from the application's service provider when the form is constructed.
Imports FreeSql.Internal.Model
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging
Imports DORVOLIO.Services
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Namespace tienda_Sql
Public Class FormOrderTest
#Disable Warning BC42105 ' 函数无法将返回值转换为声明的返回类型，因为转换是缩小范围的转换
#Disable Warning BC42016 ' 不允许从类型“Object”隐式转换为“Integer”。
    ''' <summary>
    ''' Each field is resolved from App.serviceProvider when the form is constructed, and
    ''' GetRequiredService throws if the type is not registered.
    ''' </summary>
    Friend _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)
    Friend _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)
    Friend _logger As ILogger(Of FormOrderTest) = App.serviceProvider.GetRequiredService(Of ILogger(Of FormOrderTest))
    Friend _connector As Connector = App.serviceProvider.GetRequiredService(Of Connector)
    Friend _reportService As ReportService = App.serviceProvider.GetRequiredService(Of ReportService)
    Friend _vipCardService As VIPCardService = App.serviceProvider.GetRequiredService(Of VIPCardService)
    Friend _dataService As ExternalDatasService = App.serviceProvider.GetRequiredService(Of ExternalDatasService)
    Private Sub FormOrderTest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Reload repeats this same call, so both paths read the current NumOrderID value and pass
        ' the shared session and logger.
        UcOrderDetails1.初始化A(_state, NumOrderID.Value, _logger)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFind.TextChanged
        FindProduct1.验证号码并使用(TextBoxFind.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        ' When no product has been found yet, "1" is passed to FindProduct1 so that item can be
        ' filled before its fields are copied below.
        If FindProduct1.item Is Nothing Then FindProduct1.验证号码并使用("1")
        ' Adds ten lines for the same product with quantities 1 through 10, each copying the order
        ' ID and the price fields from the found item.
        For index = 1 To 10
            UcOrderDetails1.orderdetails.Add(New OrderDetailsLite() With {
                                        .OrderID = NumOrderID.Value,
                                        .UserCode = FindProduct1.item.UserCode,
                                        .BarCode = FindProduct1.item.BarCode,
                                        .ProductName = FindProduct1.item.ProductName,
                                        .UnitPrice = FindProduct1.item.UnitPrice,
                                        .UnitPricePuchase = FindProduct1.item.PricePurchase,
                                        .QuantityPerUnit = FindProduct1.item.QuantityPerUnit,
                                        .QuantityPerUnit2nd = FindProduct1.item.QuantityPerUnit2nd,
                                        .Quantity = index
                                    })
        Next
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        UcOrderDetails1.保存()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles ButtonRemove.Click
        ' Caps removals at five. With 3 lines, max is 3 and all of them go; with 8 lines, max is 5
        ' and 3 remain. An empty list gives max 0, so the loop does not run.
        Dim max As Integer = If(UcOrderDetails1.orderdetails.Count < 5, UcOrderDetails1.orderdetails.Count, 5)
        For index = 0 To max - 1
            ' Always removing index 0 takes lines from the front, so the index never runs past the
            ' shrinking list.
            UcOrderDetails1.orderdetails.RemoveAt(0)
        Next
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles ButtonReload.Click
        UcOrderDetails1.初始化A(_state, NumOrderID.Value, _logger)
    End Sub

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        测试批量插入进度()
    End Sub

    Friend Sub 测试批量插入进度()
        Dim ordersddetaillest As New List(Of OrderDetailsLite)
        For index = 1 To 1000
            ordersddetaillest.Add(New OrderDetailsLite() With {
                                        .OrderID = NumOrderID.Value,
                                        .UserCode = "1",
                                        .BarCode = "1",
                                        .ProductName = "1",
                                        .UnitPrice = 1,
                                        .UnitPricePuchase = 1,
                                        .QuantityPerUnit = 1,
                                        .QuantityPerUnit2nd = 1,
                                        .Quantity = index
                                    })
        Next
        ' BatchOptions splits the rows into batches of at most 20 rows and 200 parameters and runs
        ' them in a transaction. BatchProgress calls back after each batch with Current and Total,
        ' and ExecuteAffrows returns the row count that is logged below.
        Dim n = _state.fsql.Insert(Of OrderDetailsLite)(ordersddetaillest).BatchOptions(20, 200, True).BatchProgress(Sub(a As BatchProgressStatus(Of OrderDetailsLite))
                                                                                                                        进度条(ProgressBar1, a.Current, a.Total)
                                                                                                                    End Sub).ExecuteAffrows()
        _logger.LogTrace("测试批量插入完成 => " & n)
    End Sub

    Public Sub 进度条(ProgressBar1 As ProgressBar, Current As Integer, Total As Integer)
        ' Maximum is set before Value, so Value is never above the Maximum when it is assigned,
        ' which ProgressBar rejects. For example, Current 400 of Total 1000 fits.
        ProgressBar1.Maximum = Total
        ProgressBar1.Value = Current
        _logger.LogTrace($"插入完成 {Current}/{Total}")
    End Sub
#Enable Warning BC42016 ' 不允许从类型“Object”隐式转换为“Integer”。
#Enable Warning BC42105 ' 函数无法将返回值转换为声明的返回类型，因为转换是缩小范围的转换
End Class
End Namespace
