' Looks up products by a code the user typed, shows the matches in dgv商品 and keeps the first match
' in item. 验证号码并使用 builds a WHERE fragment and passes it to ReportService.Products_FillOrderForm,
' then binds the result to the grid. The fragment is either a default BarCode/UserCode match or,
' when My.Settings.SearchProductName2 is on, a template read from local config. 初始化DGV configures
' the grid only once per instance, guarded by the 初始化 flag.
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class UcFindProduct
    Friend CommandTextOrderFormSearchProductWhere As String = ""
    Private 初始化 As Boolean = False
    Friend 隐藏字段() As String = {"ProductID", "SupplierID", "CategoryID", "Suppliers", "Categories"}
    Friend 显示字段() As String = New String() {"BarCode|150", "UserCode|150", "ProductName|200", "UnitPrice", "UnitsInStock", "Tax", "ProductName3|120"}
    Friend 数字字段() As String = New String() {"UnitPrice", "UnitPrice2", "UnitPrice3", "UnitPrice4", "UnitPrice5", "UnitPrice6", "UnitPrice7", "UnitPrice8", "PricePurchase"}

    ''' <summary>
    ''' First product of the most recent search, or Nothing when that search found no rows.
    ''' </summary>
    Friend item As DORVOLIO.Models.Dto.ProductsOrder
    Friend _product As New List(Of DORVOLIO.Models.Dto.ProductsOrder)
    Private Sub UcFindProduct_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Sub 初始化DGV()
        If 初始化 = False Then
            dgv商品 = DORVOLIO.winformCtrl.MethodTransGridViewTitle(dgv商品, 隐藏字段, 显示字段, 数字字段, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, My.Settings.Language, DataGridViewAutoSizeColumnsMode.None, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)
            初始化 = True
        End If
    End Sub
    Friend Function 验证号码并使用(Optional sql_txt As String = "") As Boolean
        Dim _sv = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.ReportService)
        ' Reloaded on every call; the default template uses {0} for every placeholder, so the
        ' single argument passed below fills them all.
        CommandTextOrderFormSearchProductWhere = DORVOLIO.vb.ConfigLocalOld.load_configLocalStr("CommandTextOrderFormSearchProductWhere", "自定义销售界面商品搜索语句(请在专业技术人员指导下填写)", "(BarCode = N'{0}') OR (UserCode = N'{0}') OR (ProductName2 = N'{0}')", "configLocal")

        ' Doubling single quotes keeps the text inside the N'...' literals (O'Neil becomes
        ' O''Neil); Nothing is treated as an empty string.
        Dim safeTxt = If(sql_txt, "").Replace("'", "''")
        Dim SearchProductWhere = String.Format("(BarCode = N'{0}') OR (UserCode = N'{1}')", safeTxt, safeTxt)
        ' With the setting off, the loaded template is ignored and the two-column default is used.
        If My.Settings.SearchProductName2 Then SearchProductWhere = String.Format(CommandTextOrderFormSearchProductWhere, safeTxt)

        _product = _sv.Products_FillOrderForm(SearchProductWhere)

        ' 初始化DGV runs after binding, so the columns it configures have already been generated from
        ' the list.
        dgv商品.DataSource = _product
        item = If(_product IsNot Nothing AndAlso _product.Count > 0, _product(0), Nothing)
        初始化DGV()

        ' Counting grid rows also covers a Nothing result, which leaves the grid empty and returns
        ' False.
        If dgv商品.Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
End Namespace
