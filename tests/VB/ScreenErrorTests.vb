Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.VisualBasic.ApplicationServices
Imports tienda_Sql
Imports Xunit

' The program as its application framework starts it (Startup, the main form), on the program's schema in the
' SQL Server stand-in: an error in a screen's handler is reported and the program goes on, as on Windows.
Public Class ScreenErrorTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private Shared ReadOnly 框架 As Type = GetType(WindowsFormsApplicationBase)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("screenerror027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        Dim app = Global.My.MyProject.Application
        框架.GetMethod("OnStartup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, {New StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({}))})
        框架.GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        server.LoadSchema("screenerror027")
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "screenerror027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ' Stock > 类别列表: a click into the 父类 grid's empty last row fails in its CellClick (NullReferenceException); the
    ' message loop hands it to Application.OnThreadException, where Mono also ran the framework's handler, which ended it.
    <Fact>
    Public Sub A_click_that_fails_in_the_category_list_is_reported_and_the_program_goes_on()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Stock_类别列表.PerformClick()
        Dim f = Application.OpenForms.OfType(Of FormCategoriesEdit)().Last()
        Dim g = f.dgv父类
        Dim 报告 = If(IO.Directory.Exists("bug"), IO.Directory.GetFiles("bug").Length, 0)
        Try
            GridTypingTests.点击(g, g.Columns(0).Name, g.RowCount - 1)
            Assert.Fail("the click did not fail")
        Catch ex As Reflection.TargetInvocationException
            Application.OnThreadException(ex.InnerException)
        End Try
        Application.DoEvents()

        Assert.True(menu.Visible AndAlso f.Visible)
        Assert.True(IO.Directory.GetFiles("bug").Length > 报告)
        f.Close()
    End Sub
End Class
