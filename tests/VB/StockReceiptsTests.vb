Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The receipt of goods into a location (FormWMSMain > 收货, FormAddStock), on the program's schema in the SQL
' Server stand-in: location B-01 holds 4 of P001, received on 2026-12-01.
Public Class StockReceiptsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("receipts027r")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            server.LoadSchema("receipts027r", "INSERT INTO Products (UserCode, ProductName) VALUES (N'P001', N'Manzana'); INSERT INTO StockName (stock_ID) VALUES (N'B-01'); INSERT INTO Stock (StockId, ProductID, Units, [Date]) VALUES (1, 1, 4, '2026-12-01 10:00:00')")
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "receipts027r"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    <Fact>
    Public Sub A_new_receipt_is_stored_beside_the_ones_there()
        Dim wms As New FormWMSMain
        wms.Show()
        wms.收货ToolStripMenuItem.PerformClick()
        Dim f = Application.OpenForms.OfType(Of FormAddStock)().Single()
        Try
            f.BindingNavigatorAddNewItem.PerformClick()
            Application.DoEvents()
            ' The boxes show the new entry, not the one of location B-01 shown before.
            Assert.Equal("1|", f.StockBindingSource.Position & "|" & f.UnitsTextBox.Text)
            f.StockIdComboBox.Text = "A-02"
            f.ButtonFindStockid.PerformClick()
            f.ProductIDComboBox.Text = "P001"
            f.ButtonFindPro.PerformClick()
            f.UnitsTextBox.Text = "5"
            f.ButtonSave.PerformClick()
        Finally
            f.Close()
            wms.Close()
        End Try
        Assert.Equal("4", MsSQL.SQL_quiry1("SELECT Units FROM Stock WHERE StockId = 1", True))
        Assert.Equal("5", MsSQL.SQL_quiry1("SELECT Units FROM Stock WHERE StockId = (SELECT id FROM StockName WHERE stock_ID = N'A-02')", True))
    End Sub

End Class
