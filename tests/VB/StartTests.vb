Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql

' 027 tiendaSql, the start: database choice (FormSQLSelect) → login (FormLogin) → main menu
' (FormMainMenu), on the program's schema (Data/jalvitia.sql) in the SQL Server stand-in.
Public Class StartTests

    <Fact>
    Public Sub The_start_goes_from_the_database_choice_through_the_login_to_the_main_menu()
        Using sql As New SqlServerStandIn()
            Dim cs = sql.ConnectionString("jalvitia")
            Using cnn As New SqlConnection(cs)
                cnn.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
                ' A cashier without the settings right, beside the schema's first login (admin, no password).
                Call New SqlCommand("INSERT INTO Config (UserID, UserPW, OrderList, Config, ReportDay, ReportMonth, ReportHide, DelDB, EditProduct, EditCustomer, CustomerPay, User_hide, Authority_Vouchers) " &
                                    "VALUES (N'caja', N'1234', 1, 0, 1, 0, 0, 0, 0, 1, 0, 0, 0)", cnn).ExecuteNonQuery()
            End Using
            Dim s = Global.My.MySettings.Default
            Dim before = {s.ConnectionString, s.SQLDB_name}
            Dim beforeShow = s.ShowSqlSelect
            Try
                s.ConnectionString = cs
                s.ShowSqlSelect = False
                If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()

                ' Without ShowSqlSelect the saved connection is used at once: it becomes the
                ' program's database and the login opens.
                Dim choice As New FormSQLSelect()
                choice.Show()
                Assert.True(choice.IsDisposed)
                Assert.Equal("jalvitia", s.SQLDB_name)
                Assert.Equal("127.0.0.1," & sql.Port, New SqlConnectionStringBuilder(ConPublic.ConnectionString).DataSource)
                Dim login = Global.My.MyProject.Forms.FormLogin
                Assert.Equal({"admin", "caja"}, login.ComboBoxUser.Items.Cast(Of String)().ToArray())

                login.ComboBoxUser.Text = "admin"
                login.TextBoxPW.Text = "x"
                login.ButtonOK.PerformClick()
                Assert.False(login.IsDisposed)
                login.TextBoxPW.Text = ""
                login.ButtonOK.PerformClick()
                Assert.True(login.IsDisposed)

                Dim menu = Global.My.MyProject.Forms.FormMainMenu
                Assert.True(menu.Visible)
                Assert.Equal("[1]admin", menu.ToolStripStatusLabel_EmployeeName.Text)
                Assert.Equal("jalvitia", menu.ToolStripStatusLabel_DBname.Text)
                Assert.True(menu.TSMenuItem_MM_Config.Enabled)

                ' The stock menu's 查询 opens the stock query.
                menu.TSMenuItem_MM_Stock_查询.PerformClick()
                Assert.True(Global.My.MyProject.Forms.FormStockAdmin.Visible)
                Global.My.MyProject.Forms.FormStockAdmin.Close()

                ' Log in from the menu: another user, with fewer rights, on the same main menu.
                menu.TSMenuItem_MM_Login.PerformClick()
                Assert.False(menu.Visible)
                login = Global.My.MyProject.Forms.FormLogin
                login.ComboBoxUser.Text = "caja"
                login.TextBoxPW.Text = "1234"
                login.ButtonOK.PerformClick()
                Assert.True(menu.Visible)
                Assert.Equal("[2]caja", menu.ToolStripStatusLabel_EmployeeName.Text)
                Assert.False(menu.TSMenuItem_MM_Config.Enabled)
                menu.Close()
            Finally
                s.ConnectionString = before(0)
                s.SQLDB_name = before(1)
                s.ShowSqlSelect = beforeShow
                s.Save()
            End Try
        End Using
    End Sub
End Class
