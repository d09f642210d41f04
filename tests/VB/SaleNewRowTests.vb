Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql

' [O] point 1: the sale's lines grid (新行DataGridView), opened from the main menu's sale button:
' entering its new row, as a click on the code cell does, leaves that untouched row uncommitted
' (Mono's grid used to commit it and the program closed) and the code cell current.
Public Class SaleNewRowTests
    Implements IDisposable

    Private ReadOnly _server As New SqlServerStandIn()

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Dispose()
    End Sub

    <Fact>
    Public Sub Entering_the_lines_grids_new_row_commits_no_line()
        Dim cs = _server.ConnectionString("jalvitia")
        Using cnn As New SqlConnection(cs)
            cnn.Open()
            Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
        End Using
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
            Dim g = sale.Order_DetailsDataGridView

            g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)

            Assert.True(sale.Visible)
            Assert.Equal("UserCode_Orders", g.CurrentCell.OwningColumn.Name)
            Assert.Equal(0, sale.JalvitiaDataSet.Order_Details.Rows.Count)
            sale.Close()
            menu.Close()
        Finally
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.ShowSqlSelect = beforeShow
            s.Save()
        End Try
    End Sub
End Class
