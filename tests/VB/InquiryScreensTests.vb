Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's Inquiry screens ([S]) opened as their menu items open them, on three paid sales of today
' (the program's own format: the lines' TaxC/PriceBase per unit), in the SQL Server stand-in:
' 101 = 2 Manzana @2.50 (21%) + 1 Pan @1.20 (10%), cash, invoice 1 of customer 1; 102 = 3 Pan, card;
' 103 = 1 Manzana, cash. Manzana was never bought.
Public Class InquiryScreensTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("inquiry027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            Dim d = Today.ToString("yyyy-MM-dd")
            For Each stmt In {"INSERT INTO Customers (CompanyName, TaxNumber) VALUES (N'Cliente Uno', N'B12345678')",
                              "INSERT INTO Products (BarCode, UserCode, ProductName, Tax, UnitPrice, UnitsInStock, PricePurchase) VALUES (N'8400000000011', N'P001', N'Manzana', 21, 2.5, 97, 1)",
                              "INSERT INTO Products (BarCode, UserCode, ProductName, Tax, UnitPrice, UnitsInStock, PricePurchase) VALUES (N'8400000000028', N'P002', N'Pan', 10, 1.2, 96, 0.5)",
                              $"INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, CustomerID, SubTotal, Receivd, Cash, VISA, TaxC, PriceBase) VALUES (1, '{d}T10:00:00', N'已结账', 1, 1, 6.2, 6.2, 6.2, 0, 0.9587, 5.2413)",
                              $"INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, CustomerID, SubTotal, Receivd, Cash, VISA, TaxC, PriceBase) VALUES (1, '{d}T11:00:00', N'已结账', 0, 0, 3.6, 3.6, 0, 3.6, 0.3273, 3.2727)",
                              $"INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, CustomerID, SubTotal, Receivd, Cash, VISA, TaxC, PriceBase) VALUES (1, '{d}T12:00:00', N'已结账', 0, 0, 2.5, 2.5, 2.5, 0, 0.4339, 2.0661)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (1, 1, N'P001', N'Manzana', 21, 1, 2.5, 0.4339, 2.0661, 2, 0)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (1, 2, N'P002', N'Pan', 10, 0.5, 1.2, 0.1091, 1.0909, 1, 0)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (2, 2, N'P002', N'Pan', 10, 0.5, 1.2, 0.1091, 1.0909, 3, 0)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (3, 1, N'P001', N'Manzana', 21, 1, 2.5, 0.4339, 2.0661, 1, 0)"}
                MsSQL.SQL_quiry1(stmt)
            Next
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "inquiry027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>Runs 做 while a timer closes each modal window it opens; gives their texts.</summary>
    Private Shared Function 模态(做 As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                   seen.Add(f.Text & ":" & Convert.ToString(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)))
                                   Dim box = f
                                   box.BeginInvoke(New MethodInvoker(Sub() box.Close()))
                               Next
                           End Sub
        t.Start()
        Try
            做()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>The open and shown window of exactly type T (the test fails when there is none).</summary>
    Private Shared Function 已打开(Of T As Form)() As T
        Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.GetType() Is GetType(T))
        Assert.True(f IsNot Nothing AndAlso f.Visible, GetType(T).Name & " is not open")
        Return f
    End Function

    <Fact>
    Public Sub The_product_history_lists_the_sales_of_a_product_never_bought_without_a_division_box()
        Dim f As FormHistoryProduct = Nothing
        Dim boxes = 模态(Sub()
                           Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Inquiry_商品经营历程.PerformClick()
                           f = 已打开(Of FormHistoryProduct)()
                           f.TextBoxFind.Text = "Manzana"
                           f.ButtonFind.PerformClick()
                           Application.DoEvents()
                       End Sub)
        Try
            Assert.Empty(boxes)
            Assert.Equal({3, 1}, f.D_OrdersHistoryDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells(0).Value)).ToArray())
            Assert.Equal("3", f.LabelOC.Text)
        Finally
            f?.Close()
        End Try
    End Sub
End Class
