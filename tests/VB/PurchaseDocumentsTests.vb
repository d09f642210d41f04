Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The purchase documents of the main menu's Buy (商品入仓, 入仓退货, 商品报废): the purchase screen, its
' lines brought in through its product list (ToolStripButtonMenu → FormProduct → 使用), closed with 结账.
Public Class PurchaseDocumentsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("purdocs027r")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            server.LoadSchema("purdocs027r", "INSERT INTO Suppliers (CompanyName) VALUES (N'Huerta SL'); INSERT INTO Suppliers (CompanyName) VALUES (N'Distribuciones Sur SL'); " &
                "INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, UnitsInStock) VALUES (N'P3001', N'P3001', N'ACEITE', 4.2, 6.5, 0); " &
                "INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, UnitsInStock) VALUES (N'P3002', N'P3002', N'ARROZ', 0.9, 1.45, 0)")
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "purdocs027r"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>Clicks the Buy item and gives the purchase screen it shows.</summary>
    Private Shared Function 打开(item As Func(Of FormMainMenu, ToolStripItem)) As FormPurchase
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        item(menu).PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
    End Function

    ''' <summary>The product list of the purchase (F2): the product of that code is used, as its double click does.</summary>
    Private Shared Sub 选商品(f As FormPurchase, code As String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim list = Application.OpenForms.OfType(Of FormProduct)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                               If list Is Nothing Then Return
                               t.Stop()
                               Dim g = list.ProductsDataGridView
                               g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) $"{r.Cells("UserCode").Value}" = code).Cells("UserCode")
                               list.使用ToolStripMenuItem.PerformClick()
                           End Sub
        t.Start()
        f.ToolStripButtonMenu.PerformClick()
        t.Dispose()
    End Sub

    Private Shared Function 查(sql As String) As String
        Return MsSQL.SQL_quiry1(sql, True)
    End Function

    <Fact>
    Public Sub A_stock_in_of_two_products_from_a_supplier_is_stored_with_its_totals_and_the_stock_up()
        Dim f = 打开(Function(m) m.TSMenuItem_MM_Buy_商品入仓)
        f.CompanyNameTextBox.Text = "Distri"
        选商品(f, "P3001")
        选商品(f, "P3002")
        f.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) $"{r.Cells("UserCode_Orders").Value}" = "P3001").Cells("Quantity_Orders").Value = 10
        f.ToolStripButtonToPay.PerformClick()
        Dim id = f.OrderIDTextBox.Text
        f.Close()
        Assert.Equal("已结账", 查("SELECT Status FROM Purchase WHERE OrderID = " & id))
        Assert.Equal("2", 查("SELECT SupplierID FROM Purchase WHERE OrderID = " & id))
        Assert.Equal(42.9D, Convert.ToDecimal(查("SELECT SubTotal FROM Purchase WHERE OrderID = " & id)))
        Assert.Equal("2", 查("SELECT COUNT(*) FROM [Purchase Details] WHERE OrderID = " & id))
        Assert.Equal(10.0, Convert.ToDouble(查("SELECT UnitsInStock FROM Products WHERE UserCode = N'P3001'")))
        Assert.Equal(1.0, Convert.ToDouble(查("SELECT UnitsInStock FROM Products WHERE UserCode = N'P3002'")))
    End Sub

    <Fact>
    Public Sub A_return_and_a_write_off_take_their_units_out_of_the_stock()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, UnitsInStock) VALUES (N'P3003', N'P3003', N'JABON', 1.1, 2.3, 9)")
        ' 入仓退货: a purchase whose quantities 反转数量列 turns negative.
        Dim f = 打开(Function(m) m.TSMenuItem_MM_Buy_入仓退货)
        选商品(f, "P3003")
        f.反转数量列ToolStripMenuItem.PerformClick()
        f.ToolStripButtonToPay.PerformClick()
        Assert.Equal(-1.1D, Convert.ToDecimal(查("SELECT SubTotal FROM Purchase WHERE OrderID = " & f.OrderIDTextBox.Text)))
        Assert.Equal(8.0, Convert.ToDouble(查("SELECT UnitsInStock FROM Products WHERE UserCode = N'P3003'")))
        ' 商品报废: a 报损单, whose units leave the stock.
        f = 打开(Function(m) m.TSMenuItem_MM_Buy_商品报废)
        选商品(f, "P3003")
        f.ToolStripButtonToPay.PerformClick()
        Assert.Equal("报损单", 查("SELECT Final FROM Purchase WHERE OrderID = " & f.OrderIDTextBox.Text))
        f.Close()
        Assert.Equal(7.0, Convert.ToDouble(查("SELECT UnitsInStock FROM Products WHERE UserCode = N'P3003'")))
    End Sub

    ' The purchase screen closes (Mono's validation of a box bound to the purchase's empty amount cancelled
    ' the close: the screen stayed).
    <Fact>
    Public Sub The_purchase_screen_closes()
        Dim f = 打开(Function(m) m.TSMenuItem_MM_Buy_商品入仓)
        f.Close()
        Assert.DoesNotContain(f, Application.OpenForms.OfType(Of FormPurchase)())
    End Sub

End Class
