Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The main menu's items ([P]) clicked as the program joins them: a Tag in FormMainMenu.resx that
' 注册功能 (FormMainMenu.5) hooks, or a line in FormMainMenu.handlers.vb; one test a menu family.
Public Class MainMenuJoinsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("mainmenu027p")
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
        state.dbname = "mainmenu027p"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>Clicks the item of the shown main menu and gives the window of type T it opened.</summary>
    Private Shared Function 点击(Of T As Form)(item As Func(Of FormMainMenu, ToolStripItem)) As T
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        item(menu).PerformClick()
        Application.DoEvents()
        Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.GetType() Is GetType(T))
        Assert.True(f IsNot Nothing AndAlso f.Visible, GetType(T).Name & " is not open; open: " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name)))
        Return f
    End Function

    <Fact>
    Public Sub Orders_the_order_list()
        点击(Of FormOrdersList)(Function(m) m.TSMenuItem_MM_Orders_OrderList).Close()
    End Sub

End Class
