Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql

' [O] the sale screen (FormOrders) opened from the main menu's sale button: its lines grid
' (新行DataGridView) and the orders it opens.
Public Class SaleNewRowTests
    Implements IClassFixture(Of SaleNewRowTests.Tienda)

    ''' <summary>One database for the class: the program keeps its ORM's connection once made.</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            Using cnn As New SqlConnection(Server.ConnectionString("jalvitia"))
                cnn.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
            End Using
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As Tienda)
        _server = tienda.Server
    End Sub

    ''' <summary>Opens the sale screen from the main menu's sale button and hands it to 做.</summary>
    Private Sub 在销售界面(做 As Action(Of FormOrders, SqlConnection))
        Dim cs = _server.ConnectionString("jalvitia")
        DORVOLIO.vb.MsSQL.ConnectionString = cs
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ConnectionString, s.SQLDB_name}
        Dim beforeShow = s.ShowSqlSelect
        Try
            s.ConnectionString = cs
            s.ShowSqlSelect = False
            If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
            Call New FormSQLSelect().Show()
            Dim login = Global.My.MyProject.Forms.FormLogin
            login.ComboBoxUser.Text = "admin"
            login.TextBoxPW.Text = ""
            login.ButtonOK.PerformClick()
            Dim menu = Global.My.MyProject.Forms.FormMainMenu
            menu.ToolStripButton_Sale.PerformClick()
            Dim sale = Global.My.MyProject.Forms.FormOrders
            Using cnn As New SqlConnection(cs)
                cnn.Open()
                做(sale, cnn)
            End Using
            sale.Close()
            menu.Close()
        Finally
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.ShowSqlSelect = beforeShow
            s.Save()
        End Try
    End Sub

    ' Point 1: entering the grid's new row, as a click on the code cell does, leaves that untouched
    ' row uncommitted (Mono's grid used to commit it and the program closed) and the code cell current.
    <Fact>
    Public Sub Entering_the_lines_grids_new_row_commits_no_line()
        在销售界面(Sub(sale, cnn)
                   Dim g = sale.Order_DetailsDataGridView

                   g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)

                   Assert.True(sale.Visible)
                   Assert.Equal("UserCode_Orders", g.CurrentCell.OwningColumn.Name)
                   Assert.Equal(0, sale.JalvitiaDataSet.Order_Details.Rows.Count)
               End Sub)
    End Sub

    ' Point 4: an order opened again on the sale screen (刷新, 打开单据) shows its stored lines and total.
    <Fact>
    Public Sub An_order_opened_again_shows_its_stored_lines_and_total()
        在销售界面(Sub(sale, cnn)
                   Dim oid = CInt(sale.OrderIDTextBox.Text)
                   Call New SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount, Tax) VALUES (" & oid & ", 1, N'P001', N'Agua 1L', 1, 3, 0, 0.21), (" & oid & ", 2, N'P002', N'Leche', 2.5, 2, 0, 0.1)", cnn).ExecuteNonQuery()

                   sale.刷新ToolStripMenuItem.PerformClick()

                   Dim g = sale.Order_DetailsDataGridView
                   Assert.Equal({"P001", "P002"}, {g(1, 0).Value, g(1, 1).Value})
                   Assert.Equal(8D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
               End Sub)
    End Sub
End Class
