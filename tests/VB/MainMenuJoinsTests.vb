Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The main menu's items clicked as the program joins them: a Tag in FormMainMenu.resx that
' 注册功能 (FormMainMenu.Load) hooks, or a line in FormMainMenu.handlers.vb; one test a menu family.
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
    Public Sub Orders_the_export_of_documents()
        点击(Of FormOrderA4_Exp)(Function(m) m.导出单据ToolStripMenuItem).Close()
        ' The FX interface's Load binds its boxes to the program's settings (AppSettingVB).
        点击(Of FormFXmain)(Function(m) m.FX接口ToolStripMenuItem).Close()
    End Sub

    <Fact>
    Public Sub Buy_the_write_off_opens_a_purchase_of_that_kind()
        点击(Of FormPurchase)(Function(m) m.TSMenuItem_MM_Buy_商品报废).Close()
        Assert.Equal("报损单", MsSQL.SQL_quiry1("SELECT TOP 1 Status FROM Purchase ORDER BY OrderID DESC", True))
    End Sub

    <Fact>
    Public Sub Stock_the_category_list()
        点击(Of FormCategories)(Function(m) m.TSMenuItem_MM_Stock_类别列表).Close()
    End Sub

    <Fact>
    Public Sub Client_the_customer_list()
        点击(Of FormCustomer)(Function(m) m.TSMenuItem_MM_Client_客户列表).Close()
    End Sub

    <Fact>
    Public Sub Inquiry_the_daily_and_the_monthly_report()
        点击(Of FormPDAReport)(Function(m) m.TSMenuItem_MM_Inquiry_日报表).Close()
        ' The monthly report is a chart of the C# forms (DORVOLIO.Winforms), opened through the service container.
        点击(Of DORVOLIO.Winforms.FormOrdersCharts)(Function(m) m.TSMenuItem_MM_Inquiry_月报表).Close()
    End Sub

    <Fact>
    Public Sub Config_the_settings_and_the_registration_label_its_page_alone()
        Dim all = 点击(Of FormConfigOld)(Function(m) m.TSMenuItem_MM_Config_设置)
        Assert.True(all.TabControl1.TabPages.Count > 1)
        all.Close()
        Dim label = Global.My.MyProject.Forms.FormMainMenu.Label_RegInfo
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
        Dim reg = Application.OpenForms.OfType(Of FormConfigOld)().Last()
        Assert.Equal({reg.TabPageREG}, reg.TabControl1.TabPages.Cast(Of TabPage)().ToArray())
        reg.Close()
    End Sub

    <Fact>
    Public Sub Language_Spanish_then_Chinese_are_kept_in_the_settings()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Language_Spainsh.PerformClick()
        Assert.Equal("es-ES", Global.My.MySettings.Default.Language)
        menu.ToolStripButton_langCHS.PerformClick()
        Assert.Equal("", Global.My.MySettings.Default.Language)
    End Sub

    <Fact>
    Public Sub Help_contact_us_writes_a_mail()
        点击(Of FormSentMail)(Function(m) m.TSMenuItem_MM_Help_联络我们).Close()
    End Sub

    <Fact>
    Public Sub Toolbar_the_product_list()
        点击(Of FormProduct)(Function(m) m.ToolStripButton_Product).Close()
    End Sub

    <Fact>
    Public Sub A_toast_asked_from_another_thread_than_the_menus_is_not_built()
        Global.My.MyProject.Forms.FormMainMenu.Show()
        Threading.Tasks.Task.Run(Sub() ModuleMain.ShowToastInvoke("otro hilo", Global.My.MyProject.Forms.FormMainMenu)).Wait()
        Assert.DoesNotContain(Application.OpenForms.OfType(Of Rookie.Component.Toast)(), Function(t) t.Controls(0).Text = "otro hilo")
    End Sub

End Class
