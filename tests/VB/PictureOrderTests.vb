Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The picture order (FormOrderPic2013) opened from the main menu (Orders > PicOrder) and used
' through its controls: pages of four pictures, find, add, store as a sale.
Public Class PictureOrderTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("picorder027t")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(_cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            MsSQL.SQL_quiry1("INSERT INTO Products (BarCode, UserCode, ProductName, UnitPrice, PricePurchase) VALUES (N'8410001', N'P001', N'Higos', 3.5, 1), (N'8410002', N'P002', N'Pasas', 2, 1), (N'8410003', N'P003', N'Nueces', 4, 2), (N'8410004', N'P004', N'Almendras', 5, 2), (N'8410005', N'P005', N'Dátiles', 6, 3)")
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "picorder027t"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    <Fact>
    Public Sub A_found_product_added_twice_is_stored_as_a_sale()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Orders_PicOrder.PerformClick()
        Application.DoEvents()
        Dim f = Application.OpenForms.OfType(Of FormOrderPic2013)().Single()
        Assert.Equal("P001 Higos", f.Label1.Text)
        Assert.Equal(5, f.ProductsRemoteDataGridViewInit.RowCount)
        Assert.Equal("P001", f.UserCodeTextBox.Text)
        ' Four pictures a page: the next page starts at the fifth product.
        f.ButtonNext.PerformClick()
        Assert.Equal("P005 Dátiles", f.Label1.Text)
        Assert.Equal("", f.Label2.Text)
        f.TextBoxFind.Text = "8410002"
        f.ButtonFind.PerformClick()
        f.TextBoxCantidad.Text = "2"
        f.ButtonADD.PerformClick()
        f.ButtonADD.PerformClick()
        Assert.Equal("1 / 8.00", f.LabelTOTAL.Text)
        ' The order's number comes in a message box: closed as the user's OK.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(x) x.BeginInvoke(New MethodInvoker(AddressOf x.Close)))
        t.Start()
        f.ButtonADDPerdido.PerformClick()
        t.Dispose()
        Assert.Equal(0, f.ProductsRemoteDataGridView.RowCount)
        Assert.Equal("服务中|4", MsSQL.SQL_quiry1("SELECT o.Status + N'|' + CAST(CAST(d.Quantity AS int) AS nvarchar) FROM Orders o JOIN [Order Details] d ON d.OrderID = o.OrderID WHERE d.BarCode = N'8410002'", True))
        f.Close()
    End Sub

    ' A product with no barcode, found by its code, is stored on the order beside one found by its barcode, and
    ' the order is stored with its total.
    <Fact>
    Public Sub A_product_without_barcode_is_stored_on_the_order_with_its_total()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice, PricePurchase) VALUES (N'P006', N'Pan', 0.8, 0.3)")
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(x) x.BeginInvoke(New MethodInvoker(AddressOf x.Close)))
        Try
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            menu.Show()
            menu.TSMenuItem_MM_Orders_PicOrder.PerformClick()
            Application.DoEvents()
            Dim f = Application.OpenForms.OfType(Of FormOrderPic2013)().Single()
            For Each code In {"P006", "8410003"}
                f.TextBoxFind.Text = code
                f.ButtonFind.PerformClick()
                f.TextBoxCantidad.Text = "2"
                f.ButtonADD.PerformClick()
            Next
            Assert.Equal("2 / 9.60", f.LabelTOTAL.Text)
            t.Start()
            f.ButtonADDPerdido.PerformClick()
            t.Stop()
            Assert.Equal("P003|P006", MsSQL.SQL_quiry1("SELECT MIN(UserCode) + N'|' + MAX(UserCode) FROM [Order Details] WHERE OrderID = (SELECT MAX(OrderID) FROM Orders)", True))
            Assert.Equal(9.6D, CDec(MsSQL.SQL_quiry1("SELECT SubTotal FROM Orders WHERE OrderID = (SELECT MAX(OrderID) FROM Orders)", True)))
            f.Close()
        Finally
            t.Dispose()
            MsSQL.SQL_quiry1("DELETE FROM Products WHERE UserCode = N'P006'")
        End Try
    End Sub

    ' The lock (Button1) locks at once and opens only with the unlock code of the settings.
    <Fact>
    Public Sub The_lock_opens_only_with_the_unlock_code_of_the_settings()
        Dim settings = Global.My.MySettings.Default
        Dim antes = (settings.isLock, settings.PicOrderUnlockCode)
        settings.isLock = False
        settings.PicOrderUnlockCode = "7391"
        Try
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            menu.Show()
            menu.TSMenuItem_MM_Orders_PicOrder.PerformClick()
            Application.DoEvents()
            Dim f = Application.OpenForms.OfType(Of FormOrderPic2013)().Single()
            f.Button1.PerformClick()
            Assert.False(f.ButtonReset.Enabled)
            ProductsMoreTests.模态(Sub() f.Button1.PerformClick(), "0000")
            Assert.False(f.ButtonReset.Enabled)
            ProductsMoreTests.模态(Sub() f.Button1.PerformClick(), "7391")
            Assert.True(f.ButtonReset.Enabled)
            f.Close()
        Finally
            settings.isLock = antes.Item1
            settings.PicOrderUnlockCode = antes.Item2
            settings.Save()
        End Try
    End Sub

End Class
