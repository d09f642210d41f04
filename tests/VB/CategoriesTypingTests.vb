Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql
Imports Xunit

' 027's category list (Stock > 类别列表) opened from the main menu, on the program's schema
' (Data/jalvitia.sql) in the SQL Server stand-in, after the program's start.
Public Class CategoriesTypingTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("categoriestyping027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            server.LoadSchema("categoriestyping027")
        End If
        ' The program's store (FreeSql) on the same database, as the start joins it.
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "categoriestyping027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    <Fact>
    Public Sub A_category_typed_into_the_row_Insert_adds_is_stored()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Stock_类别列表.PerformClick()
        Dim f = Application.OpenForms.OfType(Of FormCategoriesEdit)().Last()
        Dim g = f.dgv类别
        Dim until = Now.AddSeconds(10)
        Do While g.DataSource Is Nothing AndAlso Now < until
            Application.DoEvents()
        Loop
        GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New KeyEventArgs(Keys.Insert)})
        ' Typed into its 类别 cell, then the cell left (Mono's grid made the cells of the list read-only).
        g.CurrentCell = g(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "CategoryName").Index, g.RowCount - 1)
        Assert.True(g.BeginEdit(True))
        g.EditingControl.Text = "Alimentacion"
        Assert.True(g.EndEdit())
        Assert.Equal("Alimentacion", MsSQL.SQL_quiry1("SELECT CategoryName FROM Categories", True))
        f.Close()
    End Sub
End Class
