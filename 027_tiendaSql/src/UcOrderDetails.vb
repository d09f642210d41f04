' Edits the detail lines of one order through a FreeSql repository. 初始化A loads the lines for the
' order and hands that list to BeginEdit. It then copies the lines into a BindingList that the
' editable grid displays. 保存 rebuilds the tracked list from the BindingList and calls EndEdit,
' which writes the differences from the state captured at BeginEdit and returns the affected row
' count. It then opens a new edit so the next save has a fresh baseline. 测试 runs fixed add and
' remove cycles against the same order and logs each EndEdit result.
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Public Class UcOrderDetails
    Friend CommandTextOrderFormSearchProductWhere As String = ""
    Friend orderdetails As System.ComponentModel.BindingList(Of DORVOLIO.Models.Dto.OrderDetailsLite)
    Friend _orderDetails As List(Of DORVOLIO.Models.Dto.OrderDetailsLite)
    Friend _state As DORVOLIO.Models.SessionState
    Friend _OrderID As Integer
    Friend _logger As Microsoft.Extensions.Logging.ILogger(Of FormOrderTest)
    ''' <summary>
    ''' Created on the first 初始化A call and reused afterwards, even if a later call passes a
    ''' different state.
    ''' </summary>
    Dim repos As FreeSql.IBaseRepository(Of DORVOLIO.Models.Dto.OrderDetailsLite)
    Private 初始化 As Boolean = False
    Friend 隐藏字段() As String = {"ProductID", "SupplierID", "CategoryID", "Suppliers", "Categories"}
    Friend 显示字段() As String = New String() {"BarCode|150", "UserCode|150", "ProductName|200", "UnitPrice", "Quantity", "QuantityPerUnit", "Tax", "ProductName3|120"}
    Friend 数字字段() As String = New String() {"UnitPrice", "UnitPrice2", "UnitPrice3", "UnitPrice4", "UnitPrice5", "UnitPrice6", "UnitPrice7", "UnitPrice8", "PricePurchase"}

    Friend _product As New List(Of DORVOLIO.Models.Dto.ProductsOrder)
    Private Sub UcOrderDetails_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
    Friend Sub 初始化A(state As DORVOLIO.Models.SessionState, OrderID As Integer, logger As Microsoft.Extensions.Logging.ILogger(Of FormOrderTest))
        _state = state
        _OrderID = OrderID
        _logger = logger

        If repos Is Nothing Then repos = _state.fsql.GetGuidRepository(Of DORVOLIO.Models.Dto.OrderDetailsLite)

        ' Only lines whose OrderID equals the order passed in are loaded.
        _orderDetails = repos.Where(Function(a) a.OrderID = _OrderID).ToList()
        ' BeginEdit must come before any change to _orderDetails, or EndEdit has no baseline to
        ' compare against.
        repos.BeginEdit(_orderDetails)


        ' The grid edits this separate list, so row additions and removals reach _orderDetails
        ' only when 保存 copies them back.
        orderdetails = New System.ComponentModel.BindingList(Of DORVOLIO.Models.Dto.OrderDetailsLite)
        For Each item In _orderDetails
            orderdetails.Add(item)
        Next

        dgv商品.DataSource = orderdetails
        初始化DGV()
    End Sub
    Friend Sub 测试批量插入进度()

    End Sub
    Friend Sub 测试()
        _logger.LogTrace("0.测试 => => => => => => => ")

        ' Adds ten lines with Quantity 1 to 10, all using the current _OrderID.
        For i = 1 To 10
            _orderDetails.Add(New DORVOLIO.Models.Dto.OrderDetailsLite With {.OrderID = _OrderID, .UserCode = "1", .BarCode = "1", .ProductName = "1", .UnitPrice = 1, .UnitPricePuchase = 1, .QuantityPerUnit = 1, .QuantityPerUnit2nd = 1, .Quantity = i})
        Next
        Dim rt = repos.EndEdit()
        _logger.LogTrace("1.添加10条 => " & rt)

        repos.BeginEdit(_orderDetails)
        ' Removes at most five lines from the front; with fewer than five lines, it removes them
        ' all.
        Dim nums = If(_orderDetails.Count < 5, _orderDetails.Count, 5)
        For i = 0 To nums - 1
            _orderDetails.RemoveAt(0)
        Next
        rt = repos.EndEdit()
        _logger.LogTrace("2.移除5条 => " & rt)

        repos.BeginEdit(_orderDetails)
        ' The loop bound is evaluated once, so removing index 0 Count times empties the list.
        For i = 0 To _orderDetails.Count - 1
            _orderDetails.RemoveAt(0)
        Next
        rt = repos.EndEdit()
        _logger.LogTrace("3.移除全部 => " & rt)

        repos.BeginEdit(_orderDetails)
        For i = 1 To 10
            _orderDetails.Add(New DORVOLIO.Models.Dto.OrderDetailsLite With {.OrderID = _OrderID, .UserCode = "1", .BarCode = "1", .ProductName = "1", .UnitPrice = 1, .UnitPricePuchase = 1, .QuantityPerUnit = 1, .QuantityPerUnit2nd = 1, .Quantity = i})
        Next
        rt = repos.EndEdit()
        _logger.LogTrace("4.添加10条 => " & rt)


        ' EndEdit with no changes since BeginEdit.
        repos.BeginEdit(_orderDetails)
        rt = repos.EndEdit()
        _logger.LogTrace("5.再执行一次 => " & rt)

        ' Leaves an edit open so a later 保存 can call EndEdit.
        repos.BeginEdit(_orderDetails)
    End Sub
    Friend Sub 保存()
        ' Refilling the same list object keeps the instance that BeginEdit is tracking; assigning
        ' a new list would not be detected.
        _orderDetails.Clear()
        For Each item In orderdetails
            _orderDetails.Add(item)
        Next

        Dim rt = repos.EndEdit()

        ' Shows the value returned by EndEdit.
        MsgBox(rt)

        repos.BeginEdit(_orderDetails)
    End Sub

    Sub 初始化DGV()
        If 初始化 = False Then
            ' Unlike UcFindProduct, no columns are hidden and the current UI culture name is
            ' passed. ReadOnly is then cleared so the lines can be edited.
            dgv商品 = DORVOLIO.winformCtrl.MethodTransGridViewTitle(dgv商品, Nothing, 显示字段, 数字字段, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, System.Threading.Thread.CurrentThread.CurrentUICulture.Name, DataGridViewAutoSizeColumnsMode.None, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)
            dgv商品.ReadOnly = False
            初始化 = True
        End If
    End Sub
    ''' <summary>
    ''' Same search as UcFindProduct, except item is not set. Afterwards the grid shows product
    ''' rows, while 保存 still works from orderdetails.
    ''' </summary>
    Friend Function 验证号码并使用(Optional sql_txt As String = "") As Boolean
        Dim _sv = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.ReportService)
        CommandTextOrderFormSearchProductWhere = DORVOLIO.vb.ConfigLocalOld.load_configLocalStr("CommandTextOrderFormSearchProductWhere", "自定义销售界面商品搜索语句(请在专业技术人员指导下填写)", "(BarCode = N'{0}') OR (UserCode = N'{0}') OR (ProductName2 = N'{0}')", "configLocal")

        Dim safeTxt = If(sql_txt, "").Replace("'", "''")
        Dim SearchProductWhere = String.Format("(BarCode = N'{0}') OR (UserCode = N'{1}')", safeTxt, safeTxt)
        If My.Settings.SearchProductName2 Then SearchProductWhere = String.Format(CommandTextOrderFormSearchProductWhere, safeTxt)

        _product = _sv.Products_FillOrderForm(SearchProductWhere)

        dgv商品.DataSource = _product
        初始化DGV()

        If dgv商品.Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
End Namespace
