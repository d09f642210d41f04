Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's written forms opened from where the program calls them: the main menu, App's service
' container, ModuleMain and the report, employee, remote and customer screens, on the program's
' schema (Data/jalvitia.sql) in the SQL Server stand-in, after the program's start (App.Main).
Public Class CallersMenuTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("callers027m")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(_cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            For Each stmt In {"INSERT INTO Config (UserID, UserPW) VALUES (N'caja', N'1234')",
                              "INSERT INTO Products (UserCode, ProductName, UnitPrice, PricePurchase) VALUES (N'H1', N'Higo', 3, 1)",
                              "INSERT INTO Suppliers (CompanyName) VALUES (N'Frutas SL')",
                              "INSERT INTO Customers (CompanyName) VALUES (N'Cliente Higo')",
                              "INSERT INTO Purchase (OrderDate, Status, SupplierID) VALUES (GETDATE(), N'已结账', 1)",
                              "INSERT INTO [Purchase Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity, Discount) VALUES (1, 1, N'H1', N'Higo', 1, 10, 0)",
                              "INSERT INTO Orders (OrderDate, Status, SubTotal, CustomerID) VALUES (GETDATE(), N'已结账', 6, 1)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, UnitPricePuchase, Quantity, Discount) VALUES (1, 1, N'H1', N'Higo', 3, 1, 2, 0)"}
                MsSQL.SQL_quiry1(stmt)
            Next
        End If
        ' The program's store (FreeSql) on the same database, as the start opens it.
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "callers027m"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>
    ''' Runs 做 while a timer answers the modal windows it opens: 应答 gets each one first and tells
    ''' whether it answered it; any other is closed. Gives the modals seen (type:title:texts).
    ''' </summary>
    Private Shared Function 模态(做 As Action, Optional 应答 As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim done As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                   ' One already answered and still open is closed.
                                   If Not done.Add(f) Then f.Close() : Continue For
                                   seen.Add(f.GetType().Name & ":" & f.Text & ":" & String.Join("|", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & ":" & Convert.ToString(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)))
                                   ' Answered after the tick: Mono's timer does not tick while its handler runs.
                                   Dim box = f
                                   box.BeginInvoke(New MethodInvoker(Sub() If 应答 Is Nothing OrElse Not 应答(box) Then box.Close()))
                               Next
                           End Sub
        t.Start()
        Try
            做()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>The open and shown window of exactly type T (the test fails when there is none).</summary>
    Private Shared Function 已打开(Of T As Form)() As T
        Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.GetType() Is GetType(T))
        Assert.True(f IsNot Nothing AndAlso f.Visible, GetType(T).Name & " is not open; open: " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name)))
        Return f
    End Function

    Private Shared Sub 关闭(f As Form)
        f.Close()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub The_main_menu_opens_each_written_screen_from_its_item()
        ' The remote customers' item is offered where a server is set.
        Dim s = Global.My.MySettings.Default
        Dim before = {s.PUNTOServer, s.ConnectionString, s.SQLDB_name}
        s.PUNTOServer = "127.0.0.1"
        s.ConnectionString = _cs
        s.SQLDB_name = "callers027m"
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.Rights()
        s.PUNTOServer = before(0)
        Dim popped = 模态(Sub()
                            For Each item As ToolStripItem In {menu.btnFormPromotions, menu.btnFormSeller, menu.btnFormPriceComparisonFull, menu.btnFormPriceBatchUpdate,
                                                               menu.TSMenuItem_MM_Client_客户资料导入, menu.TSMenuItem_MM_Client_欠款记录, menu.TSMenuItem_MM_Config_同步远程客户,
                                                               menu.TSMenuItem_MM_Inquiry_商品经营历程, menu.TSMenuItem_MM_Inquiry_月报表带客户税号, menu.TSMenuItem_MM_Stock_远程查询,
                                                               menu.TSMenuItem_MM_Stock_鞋类管理_服装Plus}
                                item.PerformClick()
                            Next
                            关闭(已打开(Of FormPromotions)())
                            关闭(已打开(Of FormSeller)())
                            关闭(已打开(Of FormPriceComparisonFull)())
                            关闭(已打开(Of FormPriceBatchUpdate)())
                            关闭(已打开(Of FormImportDatas)())
                            关闭(已打开(Of FormCustometPayStatus)())
                            关闭(已打开(Of FormRemoteCustomer)())
                            关闭(已打开(Of FormHistoryProduct)())
                            关闭(已打开(Of FormReportMounthIvaDetalles)())
                            关闭(已打开(Of FormRemoteStock)())
                            关闭(已打开(Of FormRopaMulti2)())
                        End Sub)
        Assert.Equal("", String.Join(";", popped))
        ' The finished-goods barcodes open as a dialog.
        popped = 模态(Sub() menu.成品条码库ToolStripMenuItem.PerformClick())
        Assert.Equal(1, popped.Count)
        Assert.StartsWith("FormPreBarcodeMain:", popped(0))
        ' The expiry dates open after the start where the setting asks for it.
        Try
            s.ProductAutoClearExipDtoDate = True
            menu.延迟加载事件()
            关闭(已打开(Of FormProductExipDate)())
        Finally
            s.ProductAutoClearExipDtoDate = False
            s.ConnectionString = before(1)
            s.SQLDB_name = before(2)
        End Try
        menu.Close()
    End Sub

    <Fact>
    Public Sub The_service_container_shows_the_registered_screens_no_menu_names()
        ' The cash machine's service keeps looking for its machine (none here) in the background:
        ' made off the test's thread, so that the test does not wait for it.
        Threading.Tasks.Task.Run(Function() tienda_Sql.App.serviceProvider.GetRequiredService(Of CashlogyConnector.CashlogyConnectorService)()).Wait()
        ' Without its code the cash machine's screen tells that it runs as a demonstration.
        Dim popped = 模态(Sub() tienda_Sql.App.ShowForm(GetType(FormCashtorAdmin)))
        Assert.Equal(1, popped.Count)
        Assert.Contains("功能演示", popped(0))
        关闭(已打开(Of FormCashtorAdmin)())
        tienda_Sql.App.ShowForm(GetType(FormRemoteCustomer2))
        关闭(已打开(Of FormRemoteCustomer2)())
        ' The lock stays until a user gives his password.
        tienda_Sql.App.ShowForm(GetType(FormLoginLock))
        Dim lock = 已打开(Of FormLoginLock)()
        lock.Close()
        Assert.True(lock.Visible)
        lock.TextBoxUser.Text = "caja"
        lock.TextBoxPW.Text = "1234"
        lock.OK_Button.PerformClick()
        Assert.True(lock.IsDisposed)
    End Sub

    ' 多点数据连接's 测试 with no address in 连接1 (a name typed beside it) says the connection failed, not the
    ' format of a connection string "ERROR"; with the address it connects.
    <Fact>
    Public Sub The_multi_point_connection_test_tells_a_missing_address_and_connects_to_one()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Config_多点数据连接.PerformClick()
        Dim f = 已打开(Of FormSQL_Muit)()
        Dim b As New SqlClient.SqlConnectionStringBuilder(_cs)
        Try
            f.TextBoxRemoteCon1.Text = ""
            f.ButtonTest.PerformClick()
            Assert.EndsWith("连接错误", f.TextBoxMsg.Text)
            f.TextBoxRemoteCon1.Text = b.DataSource.Replace(",", "," & b.InitialCatalog & ",")
            f.ButtonTest.PerformClick()
            Assert.EndsWith("成功连接", f.TextBoxMsg.Text)
        Finally
            f.TextBoxRemoteCon1.Text = ""
            关闭(f)
            menu.Close()
        End Try
    End Sub

    ' 多点数据连接's 套用 (enabled by a test that connects) on an address that does not connect saves nothing, so the
    ' form stays open with the reason and the main menu stays up.
    <Fact>
    Public Sub The_multi_point_connections_apply_on_an_address_that_does_not_connect_stays_on_the_form()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.TSMenuItem_MM_Config_多点数据连接.PerformClick()
        Dim f = 已打开(Of FormSQL_Muit)()
        Dim b As New SqlClient.SqlConnectionStringBuilder(_cs)
        Try
            f.TextBoxRemoteCon1.Text = b.DataSource.Replace(",", "," & b.InitialCatalog & ",")
            f.ButtonTest.PerformClick()
            f.TextBoxRemoteCon1.Text = ""
            f.ButtonSave.PerformClick()
            Assert.False(f.IsDisposed)
            Assert.EndsWith("连接错误", f.TextBoxMsg.Text)
            Assert.True(menu.Visible)
        Finally
            f.TextBoxRemoteCon1.Text = ""
            关闭(f)
            menu.Close()
        End Try
    End Sub

    ' 锁定系统 and 供应商 open from the main menu as the dialogs they are: the lock holds the menu until a user of
    ' Config unlocks it, the supplier's OK stores it and closes it.
    <Fact>
    Public Sub The_lock_and_the_supplier_open_as_dialogs_from_the_main_menu()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        Dim popped = 模态(Sub()
                            menu.TSMenuItem_MM_Help_锁定系统.PerformClick()
                            menu.TSMenuItem_MM_Buy_供应商.PerformClick()
                        End Sub,
                        Function(f)
                            Dim lock = TryCast(f, FormLoginLock)
                            If lock IsNot Nothing Then lock.TextBoxUser.Text = "admin" : lock.OK_Button.PerformClick()
                            Dim supplier = TryCast(f, FormSupplierDetails)
                            If supplier IsNot Nothing Then supplier.Controls.Find("CompanyName", True)(0).Text = "Proveedor Dialogo" : supplier.OK_Button.PerformClick()
                            Return True
                        End Function)
        Assert.Equal({"FormLoginLock", "FormSupplierDetails"}, popped.Select(Function(x) x.Split(":"c)(0)))
        Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Suppliers WHERE CompanyName = N'Proveedor Dialogo'", True))
        menu.Close()
    End Sub

    ' A user logged in without the ReportDay right finds 日报表 (menu and toolbar) closed to him; admin has it.
    <Fact>
    Public Sub The_daily_report_follows_the_users_ReportDay_right()
        Dim 日报表 = Function(user As String, pw As String)
                       Dim login = Global.My.MyProject.Forms.FormLogin
                       login.Show()
                       login.ComboBoxUser.Text = user
                       login.TextBoxPW.Text = pw
                       login.ButtonOK.PerformClick()
                       Dim menu = Global.My.MyProject.Forms.FormMainMenu
                       Return {menu.TSMenuItem_MM_Inquiry_日报表.Enabled, menu.ToolStripButton_Report.Enabled}
                   End Function
        Try
            Assert.Equal({False, False}, 日报表("caja", "1234"))
            Assert.Equal({True, True}, 日报表("admin", ""))
        Finally
            Global.My.MyProject.Forms.FormMainMenu.Close()
        End Try
    End Sub

    ' 广告副屏 from the main menu shows the customer display the sale writes to: a sale line appears on it.
    <Fact>
    Public Sub The_customer_display_from_the_menu_shows_the_sales_lines()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.广告副屏ToolStripMenuItem.PerformClick()
        Dim display = 已打开(Of FormDSP2monitor)()
        ModuleMain.客户显示屏(DORVOLIO.Enums.客显信息.销售商品信息, "Agua 1L", "1.00", "1")
        Assert.StartsWith("Agua 1L", display.LabelMsg.Text)
        关闭(display)
        menu.Close()
    End Sub

    <Fact>
    Public Sub The_sale_screens_password_button_opens_the_password_change()
        Using sale As New FormOrders_Style2
            sale.Show()
            Dim popped = 模态(Sub() sale.ToolStripButton2.PerformClick())
            Assert.Equal(1, popped.Count)
            Assert.StartsWith("FormChgPW:", popped(0))
        End Using
    End Sub

    <Fact>
    Public Sub ModuleMain_shows_its_message_box_and_debug_output_and_LazyService_the_QR_code()
        ' MsgBoxDS's third button gives KEY3.
        Dim result As DORVOLIO.Enums.对话框结果
        Dim popped = 模态(Sub() result = MsgBoxDS("¿Seguro?", "POS", btn3:="Otro"),
                        Function(f)
                            Dim box = TryCast(f, DialogBakup)
                            If box Is Nothing Then Return False
                            Assert.Equal("¿Seguro?", box.TextBox1.Text)
                            box.Button3.PerformClick()
                            Return True
                        End Function)
        Assert.Equal(1, popped.Count)
        Assert.Equal(DORVOLIO.Enums.对话框结果.KEY3, result)

        Dim s = Global.My.MySettings.Default
        Dim before = {s.DebugDispSQL, s.NeverShowDebug}
        Try
            s.DebugDispSQL = True
            s.NeverShowDebug = False
            Config_log("SELECT 1" & vbCrLf & "FROM Orders")
            Dim output = 已打开(Of FormOuput)()
            Assert.Contains("SELECT 1 FROM Orders", output.TextBox1.Text)
            关闭(output)
        Finally
            s.DebugDispSQL = before(0)
            s.NeverShowDebug = before(1)
        End Try

        tienda_Sql.App.serviceProvider.GetRequiredService(Of LazyService)().显示二维码("ABC", "Pago")
        Dim qr = 已打开(Of FormQRcode)()
        Assert.Equal("Pago", qr.lbTitle.Text)
        Assert.NotNull(qr.picQRcode.Image)
        关闭(qr)
    End Sub

    <Fact>
    Public Sub The_app_sync_opens_the_image_scaling()
        Using sync As New FormSyncApp
            sync.批量缩小图片ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormScaleImage)())
        End Using
    End Sub

    <Fact>
    Public Sub The_reports_open_the_purchase_log_the_product_history_the_plan_and_ask_the_password_before_an_export()
        Using report As New FormAdvReport
            report.Show()
            Dim g = report.DgvSqlstr
            g.DataSource = Nothing
            g.Columns.Clear()
            g.Columns.Add("进货单号", "进货单号")
            g.Columns.Add("ProductID", "ProductID")
            g.Rows.Add(5, 1)
            g.Visible = True
            g.CurrentCell = g.Rows(0).Cells(0)
            report.查看单据操作流程ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormSysLogAll_B_OID)())
            ' The history of the row's product, shown under its code. (FormModiPrice's averages
            ' divide by the totals of its grids, which Mono's grids leave at 0 here: its boxes are closed.)
            Dim popped = 模态(Sub() report.经营历程ToolStripMenuItem.PerformClick())
            Dim history = 已打开(Of FormHistoryProduct)()
            Assert.Equal("H1", history.TextBoxFind.Text)
            关闭(history)

            ' A user with a password is asked for it again: a wrong one exports nothing, the right
            ' one goes on to the export (which finds no rows here and says so).
            Dim pw = "0000"
            Dim 密码 = Function(f As Form)
                         Dim d = TryCast(f, DialogChgPw)
                         If d Is Nothing Then Return False
                         d.MaskedTextBoxPW.Text = pw
                         d.OK_Button.PerformClick()
                         Return True
                     End Function
            Assert.True(FormLogin.登录("caja", "1234"))
            g.Rows.Clear()
            popped = 模态(Sub() report.ButtonExp.PerformClick(), 密码)
            Assert.Equal(1, popped.Count)
            Assert.StartsWith("DialogChgPw:", popped(0))
            pw = "1234"
            popped = 模态(Sub() report.ButtonExp.PerformClick(), 密码)
            Assert.Equal(2, popped.Count)
            Assert.StartsWith("DialogChgPw:", popped(0))
            Assert.True(FormLogin.登录("admin", ""))
        End Using
        Using purchase As New FormPurchase
            purchase.Show()
            purchase.高级订货分配界面ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormAdvPlan)())
        End Using
        Using list As New FormEmployeeComisions
            list.Show()
            list.Button1.PerformClick()
            关闭(已打开(Of FormOrdersLstSelectByEmployee)())
        End Using
        Using remote As New FormRemoteLineOffReport
            remote.Show()
            remote.ButtonSup2Excel.PerformClick()
            Dim split = 已打开(Of FormSplitOrdersBySup)()
            Assert.NotEqual("", split.cupdate2sql)
            关闭(split)
        End Using
    End Sub

    <Fact>
    Public Sub The_employee_screens_add_a_title_and_an_analytics_line_through_their_editors()
        Using titles As New FormEmployeeTitle
            titles.Show()
            Dim popped = 模态(Sub() titles.BindingNavigatorAddNewItem.PerformClick(),
                            Function(f)
                                Dim e = TryCast(f, FormEmployeeTitleEdit)
                                If e Is Nothing Then Return False
                                e.Controls.Find("Title", True)(0).Text = "Cajera"
                                e.OK_Button.PerformClick()
                                Return True
                            End Function)
            Assert.Equal(1, popped.Count)
            Assert.Contains(titles.JalvitiaDataSet.EmployeeTitle, Function(r) Convert.ToString(r("Title")) = "Cajera")
        End Using
        ' The analytics of the order on the sale screen.
        Global.My.MyProject.Forms.FormOrders.OrderIDTextBox.Text = "1"
        Using analytics As New FormEmpOrderAnalytics
            analytics.Show()
            Dim popped = 模态(Sub() analytics.BindingNavigatorAddNewItem.PerformClick())
            Assert.Equal(1, popped.Count)
            Assert.StartsWith("FormEmpOrderAnalyticsEdit:", popped(0))
        End Using
    End Sub

    <Fact>
    Public Sub The_remote_transfer_opens_the_remote_stock_settings_and_report()
        Using remote As New FormRemoteSentDiaoBo
            remote.Show()
            remote.查询ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormRemoteStock)())
            remote.ToolStripMenuItem1.PerformClick()
            关闭(已打开(Of FormRemoteReport)())
            remote.设置ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormRemoteConfig)())
        End Using
    End Sub

    <Fact>
    Public Sub The_customer_screens_open_the_totals_print_debts_address_payments_and_discount_groups()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, City) VALUES (N'Cliente Dir', N'Soria')")
        Dim cid = CInt(MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE CompanyName = N'Cliente Dir'", True))
        Using sum As New FormCustomerSum
            sum.Show()
            sum.NumericUpDown1.Value = 7
            sum.Button1.PerformClick()
            Dim print = 已打开(Of FormCustomerSumPrint)()
            Assert.Equal(7D, print.NumericUpDown1.Value)
            关闭(print)
            sum.类别ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormCustometPayStatus)())
        End Using
        Using adress As New FormCustomers_Adress With {.cid = cid}
            adress.Show()
            adress.ToolStripButton1.PerformClick()
            Dim print = 已打开(Of FormPrintAdress)()
            Assert.Contains("Soria", print.TextBox1.Text)
            关闭(print)
        End Using
        Using fac As New FormCusFac
            fac.Show()
            ' No customer in the list: each click opens its screen and says in a box why it stopped there.
            Assert.Single(模态(Sub() fac.Button1.PerformClick()))
            Dim pay = 已打开(Of FormPayMode)()
            Assert.True(pay.CheckBoxFac.Checked)
            关闭(pay)
            Assert.Single(模态(Sub() fac.Button2.PerformClick()))
            关闭(已打开(Of FormReportMounthIvaDetalles)())
        End Using
        Using customers As New FormCustomer
            customers.Show()
            customers.经营历程流水账ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormPayMode)())
        End Using
        Using promotions As New FormPromotionManagement
            promotions.Show()
            promotions.折扣组ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormDiscountGroup)())
        End Using
    End Sub

    <Fact>
    Public Sub The_warehouse_opens_the_stock_per_bin()
        Using wms As New FormWMSMain
            wms.Show()
            wms.查询ToolStripMenuItem.PerformClick()
            关闭(已打开(Of FormStockSQL)())
        End Using
    End Sub

    <Fact>
    Public Sub The_application_framework_makes_the_splash_of_the_start()
        Dim app As New Global.My.MyApplication()
        GetType(Global.My.MyApplication).GetMethod("OnCreateSplashScreen", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim splash = Assert.IsType(Of SplashScreenDS)(app.SplashScreen)
        splash.Show()
        Assert.Equal(Global.My.MySettings.Default.VersionDS, splash.Version.Text)
        关闭(splash)
    End Sub

    ' The program ends when its main window closes: the framework's shutdown ends the Redis client's retries of
    ' a server it cannot reach (a thread of its own, not a background one, which kept the process after Orders > Exit).
    <Fact>
    Public Sub The_application_frameworks_shutdown_ends_the_redis_clients_retries()
        Dim app As New Global.My.MyApplication()
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Assert.Throws(Of ObjectDisposedException)(Function() RedisHelper.Get("pos_count"))
    End Sub
End Class
