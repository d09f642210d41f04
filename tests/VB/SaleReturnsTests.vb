Imports System.Reflection
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The returns (退货, Form退货管理) opened from the main menu: a line of a stored sale returned
' and paid back.
Public Class SaleReturnsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("returns027o")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim fresh = MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = ""
        If fresh Then server.LoadSchema("returns027o")
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "returns027o"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
        ' A sale of 2 × P001 at 10 (stock 8 left); its code (sn), which the ticket carries, comes from the schema.
        If Not fresh Then Return
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Contado')")
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (N'P001', N'8400001', N'Agua', 10, 0.21, 8)")
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal) VALUES (1, N'已结账', 20)")
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, Quantity, Discount, PriceIncTax) SELECT MAX(OrderID), 1, N'8400001', N'P001', N'Agua', 10, 2, 0, 20 FROM Orders")
    End Sub

    ''' <summary>
    ''' Opens the returns screen from the main menu with the ticket of code typed into its InputBox and hands it and
    ''' the ticket's lines grid (DgvOrg) to 做; the payment dialog is confirmed (cash).
    ''' </summary>
    Private Shared Sub 在退货界面(code As String, 做 As Action(Of Form退货管理, DataGridView))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                   If TypeOf f Is FormBatchPay Then
                                       CType(f, FormBatchPay).ButtonOK.PerformClick()
                                   Else
                                       f.Controls.OfType(Of TextBox)().First().Text = code
                                       f.AcceptButton.PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            menu.Show()
            menu.退货ToolStripMenuItem.PerformClick()
            Application.DoEvents()
            Dim returns = Application.OpenForms.OfType(Of Form退货管理)().Last()
            做(returns, CType(returns.TlpMain.Controls("DgvOrg"), DataGridView))
            returns.Close()
            menu.Close()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>A click on a line of the grid, which moves one unit of it to the other list.</summary>
    Private Shared Sub 点击(g As DataGridView, 行 As Integer)
        g.CurrentCell = g.Rows(行).Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(1, 行)})
    End Sub

    <Fact>
    Public Sub A_line_returned_from_the_menu_is_stored_and_its_stock_comes_back()
        ' The ticket's code is typed into the screen's InputBox; a click on the line moves one unit to the returned list.
        在退货界面(MsSQL.SQL_quiry1("SELECT sn FROM Orders"),
              Sub(returns, org)
                  Assert.Equal(2, CInt(org.Rows(0).Cells(2).Value))
                  点击(org, 0)
                  returns.btnPaydemo.PerformClick()
                  Global.My.MyProject.Forms.FormOrders.Close()
              End Sub)
        Assert.Equal("已结账", MsSQL.SQL_quiry1("SELECT TOP 1 Status FROM Orders ORDER BY OrderID DESC", True))
        Assert.Equal("-1", MsSQL.SQL_quiry1("SELECT CAST(d.Quantity AS int) FROM [Order Details] d WHERE d.OrderID = (SELECT MAX(OrderID) FROM Orders)", True))
        Assert.Equal(0.21, CDbl(MsSQL.SQL_quiry1("SELECT d.Tax FROM [Order Details] d WHERE d.OrderID = (SELECT MAX(OrderID) FROM Orders)", True)))
        Assert.Equal("9", MsSQL.SQL_quiry1("SELECT CAST(UnitsInStock AS int) FROM Products WHERE UserCode = N'P001'", True))
    End Sub

    ' A product sold on two lines at two prices, each line clicked once: each price keeps its own returned line,
    ' 18.00 in all (they were merged into one line at the first line's price).
    <Fact>
    Public Sub The_same_product_at_two_prices_is_returned_at_each_lines_price()
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal) VALUES (1, N'已结账', 18)")
        For Each p In {10, 8}
            MsSQL.SQL_quiry1($"INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, Quantity, Discount, PriceIncTax) SELECT MAX(OrderID), 1, N'8400001', N'P001', N'Agua', {p}, 1, 0, {p} FROM Orders")
        Next
        在退货界面(MsSQL.SQL_quiry1("SELECT sn FROM Orders WHERE OrderID = (SELECT MAX(OrderID) FROM Orders)"),
              Sub(returns, org)
                  点击(org, 0)
                  点击(org, 0)
                  Assert.Equal(2, CType(CType(returns.TlpMain.Controls("DgvTaget"), DataGridView).DataSource, DataTable).Rows.Count)
                  Assert.Equal(FormatNumber(18, 2), returns.LabelTotalTar.Text)
              End Sub)
    End Sub
End Class
