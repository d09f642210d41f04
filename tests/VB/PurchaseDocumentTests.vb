Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' [R] the purchase document (FormPurchase) opened from the main menu's Buy › 商品入仓, its lines typed
' into its grid as a user does.
Public Class PurchaseDocumentTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("purchase027r")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(_cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "purchase027r"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ' A code typed into the lines grid's new row fills the line from the product (the grid showed the
    ' purchase itself, and the fill ended the program: Column 'ProductID' does not belong to table Purchase).
    <Fact>
    Public Sub A_code_typed_in_the_purchases_new_line_fills_it_from_the_product()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice, PricePurchase) VALUES (N'R1', N'Aceite', 6.5, 4.2)")
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
        Application.DoEvents()
        Dim f = Application.OpenForms.OfType(Of FormPurchase)().Last()
        f.TimerNewTicket.Stop()
        f.BindingNavigatorAddNewItem.PerformClick()
        Dim g = f.Order_DetailsDataGridView
        g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)
        g.BeginEdit(True)
        g.EditingControl.Text = "R1"
        g.NotifyCurrentCellDirty(True)
        g.EndEdit()
        Assert.True(f.Visible)
        Dim line = g.Rows.Cast(Of DataGridViewRow)().Single(Function(r) $"{r.Cells("UserCode_Orders").Value}" = "R1")
        Assert.Equal("Aceite", line.Cells("ProductName_Orders").Value)
        Assert.Equal(4.2D, Convert.ToDecimal(line.Cells("UnitPrice_Orders").Value))
        f.Close()
    End Sub

End Class
