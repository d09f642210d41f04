Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's sync screens and external interfaces opened as the program opens them, on the program's
' schema (Data/jalvitia.sql) in the SQL Server stand-in: this shop is sync027t, the other store sync027u.
Public Class SyncInterfacesTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn
    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _server = server
        _cs = server.ConnectionString("sync027t")
        For Each catalog In {"sync027u", "sync027t"}
            ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString(catalog))
            MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
            If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Continue For
            Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
        Next
        Global.My.MySettings.Default.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "sync027t"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
    End Sub

    ''' <summary>Runs 做 while a timer closes the modal windows it opens; gives their texts.</summary>
    Private Shared Function 模态(做 As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                   seen.Add(f.Text & ":" & String.Join("|", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & ":" & Convert.ToString(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)))
                                   Dim box = f
                                   box.BeginInvoke(New MethodInvoker(Sub() box.Close()))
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

    Private Shared Sub 等待(ms As Integer)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub The_mini_program_list_shows_the_sent_orders_and_forwarding_makes_the_sales()
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.fsql.CodeFirst.SyncStructure(GetType(DORVOLIO.Models.Entity.MiniOrders), GetType(DORVOLIO.Models.Entity.MiniOrderDetails))
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax) VALUES (N'P1', N'8400000000991', N'Pan', 1.5, 0.1)")
        For Each n In {"M1", "M2"}
            state.fsql.Insert(New DORVOLIO.Models.Entity.MiniOrders With {.MiniOrderId = n, .Status = "发送成功", .OrderDate = Now, .CustomerName = "Ana", .LinkmanPhone = "600", .Amount = 3D}).ExecuteAffrows()
            state.fsql.Insert(New DORVOLIO.Models.Entity.MiniOrderDetails With {.MiniOrderId = n, .UserCode = "P1", .ProductName = "Pan", .UnitPrice = 1.5D, .Quantity = 2D}).ExecuteAffrows()
        Next
        Using f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormMiniWebAPP)()
            f.Show()
            等待(500)
            Assert.Equal(2, f.dgv单据.RowCount)
            Dim seen = 模态(Sub()
                               f.Button转发.PerformClick()
                               等待(1500)
                           End Sub)
            Assert.Contains(seen, Function(s) s.Contains("成功"))
        End Using
        Assert.Equal("2", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Orders WHERE Status = N'服务中' AND sn IN (N'M1', N'M2')", True))
        ' Each line carries its product, found by its code, as a line typed into the sale does
        Assert.Equal("2", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM [Order Details] d JOIN Orders o ON o.OrderID = d.OrderID JOIN Products p ON p.ProductID = d.ProductID WHERE o.sn IN (N'M1', N'M2') AND d.BarCode = N'8400000000991' AND d.Tax = p.Tax", True))
        ' No customer has the phone: the sale's default customer 1; the line's amounts as the sale gives them (2 × 1.50 at 10 %), summed into the order;
        ' and Discount 0, as the sale's lines (发票IVA详单's Subtotal, (100 - Discount), was empty)
        Assert.Equal("2", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM [Order Details] d JOIN Orders o ON o.OrderID = d.OrderID WHERE o.sn IN (N'M1', N'M2') AND o.CustomerID = 1 AND d.Discount = 0 AND d.PriceIncTax = 3 AND ABS(d.PriceBase - 3 / 1.1) < 0.001 AND ABS(d.TaxC - (3 - 3 / 1.1)) < 0.001 AND o.TaxC = d.TaxC AND o.PriceBase = d.PriceBase AND o.PriceIncTax = 3", True))
    End Sub

    ' 编辑 on a mini order (its row's 编辑 cell): a phone that matches no customer opens FormMiniOrderEdit on a new
    ' one with the order's name, phone and address split into the second address, and its save stores it; the phone
    ' of a stored customer opens that customer, and its save updates it.
    <Fact>
    Public Sub The_mini_order_edit_stores_a_new_customer_or_updates_the_one_of_its_phone()
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.fsql.CodeFirst.SyncStructure(GetType(DORVOLIO.Models.Entity.MiniOrders), GetType(DORVOLIO.Models.Entity.MiniOrderDetails))
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, Phone) VALUES (N'Bar Pepe', N'611333444')")
        Dim pepe = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE Phone = N'611333444'", True)
        state.fsql.Insert(New DORVOLIO.Models.Entity.MiniOrders With {.MiniOrderId = "E1", .Status = "发送成功", .OrderDate = Now, .CustomerName = "Ana Lopez", .LinkmanPhone = "611111222", .Adder = "Calle Mayor,12,3,B,Madrid,Madrid", .City = "Madrid", .Province = "Madrid", .Zip = "28013", .Country = "Spain"}).ExecuteAffrows()
        state.fsql.Insert(New DORVOLIO.Models.Entity.MiniOrders With {.MiniOrderId = "E2", .Status = "发送成功", .OrderDate = Now, .CustomerName = "Pepe", .LinkmanPhone = "611333444", .Adder = "Avenida Sol,7", .Country = "ES"}).ExecuteAffrows()
        Try
            Using f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormMiniWebAPP)()
                f.Show()
                等待(500)
                Dim 编辑 = Function(id As String) As FormMiniOrderEdit
                              Dim row = f.dgv单据.Rows.Cast(Of DataGridViewRow)().First(Function(r) CType(r.DataBoundItem, DORVOLIO.Models.Entity.MiniOrders).MiniOrderId = id)
                              GridTypingTests.点击(f.dgv单据, "btn编辑", row.Index)
                              Return Application.OpenForms.OfType(Of FormMiniOrderEdit)().Single()
                          End Function
                Using ana = 编辑("E1")
                    Assert.Equal({"0", "Ana Lopez", "611111222", "Calle Mayor", "12", "3B", "Madrid", "28013", "ES"},
                                 {ana.CustomerIDLabel1.Text, ana.TextBoxCompanyNameII.Text, ana.TextBoxPhoneII.Text, ana.TextBoxAddressII.Text, ana.TextBoxAddressNumberII.Text, ana.TextBoxAddressFloorRoomII.Text, ana.TextBoxCityII.Text, ana.TextBoxPostalCodeII.Text, ana.TextBoxCountryII.Text})
                    ana.ButtonSave.PerformClick()
                    Assert.Equal(ana.CustomerIDLabel1.Text & "|Ana Lopez|Calle Mayor|12|3B|ES|miniApp", MsSQL.SQL_quiry1("SELECT CONVERT(nvarchar(20), CustomerID) + N'|' + CompanyNameII + N'|' + AddressII + N'|' + AddressNumberII + N'|' + AddressFloorRoomII + N'|' + CountryII + N'|' + dbo.fn_parsejson(fjson, N'Group') FROM Customers WHERE Phone = N'611111222'", True))
                End Using
                Using bar = 编辑("E2")
                    Assert.Equal(pepe, bar.CustomerIDLabel1.Text)
                    bar.TextBoxCompanyNameII.Text = "Bar Pepe SL"
                    bar.ButtonSave.PerformClick()
                End Using
            End Using
            Assert.Equal("1|Bar Pepe|Bar Pepe SL|Avenida Sol", MsSQL.SQL_quiry1("SELECT CONVERT(nvarchar(20), COUNT(*)) + N'|' + MAX(CompanyName) + N'|' + MAX(CompanyNameII) + N'|' + MAX(AddressII) FROM Customers WHERE Phone = N'611333444'", True))
        Finally
            MsSQL.SQL_quiry1("DELETE FROM MiniOrders WHERE MiniOrderId IN (N'E1', N'E2')")
        End Try
    End Sub

    <Fact>
    Public Sub The_v2_sync_downloads_the_other_stores_products_into_this_one()
        Using remote As New SqlClient.SqlConnection(_server.ConnectionString("sync027u")), cmd As New SqlClient.SqlCommand("INSERT INTO Products (UserCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'R1', N'Remoto', 2.5, 9)", remote)
            remote.Open()
            cmd.ExecuteNonQuery()
        End Using
        MsSQL.SQL_quiry1("INSERT INTO RemoteStrs (Name, [SQL]) VALUES (N'sync027u', N'127.0.0.1')")
        Global.My.MySettings.Default.RemotePort = _server.Port
        Dim f = Global.My.MyProject.Forms.FormOrderPIC2010_SyncMod2
        f.Show()
        f.CheckBoxOnlyView.Checked = False
        f.连接ToolStripMenuItem.PerformClick()
        Assert.Contains("成功连接", f.ListBoxLog.Items(0).ToString())
        f.下载商品列表ToolStripMenuItem.PerformClick()
        ' The list is painted (a paint error would end the program).
        Assert.Empty(模态(Sub() 等待(300)))
        Assert.Equal(1, f.ProductsDataGridView.RowCount)
        f.Close()
        Assert.Equal("Remoto|2.5|0", MsSQL.SQL_quiry1("SELECT ProductName + N'|' + CONVERT(nvarchar(20), UnitPrice) + N'|' + CONVERT(nvarchar(20), ISNULL(UnitsInStock, 0)) FROM Products WHERE UserCode = N'R1'", True))
    End Sub

    <Fact>
    Public Sub The_app_data_file_holds_the_products()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'A1', N'Aceite', 4)")
        Dim file As String
        Using f As New FormSyncApp
            f.Show()
            f.导出数据文件ToolStripMenuItem.PerformClick()
            file = GetType(FormSyncApp).GetField("ftpPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f).ToString().Replace("\"c, "/"c) & "/dsorder2013.db3"
            ' 压缩数据文件 packs it into db.zip beside it, through cmd/7za.exe in the program's folder (the test host's
            ' own folder is elsewhere).
            IO.File.Delete(Path.Combine(Path.GetDirectoryName(file), "db.zip"))
            DORVOLIO.ClassTools.AppPath = AppDomain.CurrentDomain.BaseDirectory
            模态(Sub() f.压缩数据文件ToolStripMenuItem.PerformClick())
            Assert.True(IO.File.Exists(Path.Combine(Path.GetDirectoryName(file), "db.zip")))
        End Using
        Using con As New Microsoft.Data.Sqlite.SqliteConnection("Data Source=" & file), cmd As New Microsoft.Data.Sqlite.SqliteCommand("SELECT ProductName FROM Products WHERE UserCode = 'A1'", con)
            con.Open()
            Assert.Equal("Aceite", cmd.ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub The_app_sync_counts_a_picture_over_500k_in_its_status_bar()
        Using con As New SqlClient.SqlConnection(_cs), cmd As New SqlClient.SqlCommand("INSERT INTO Products (UserCode, ProductName, UnitPrice, Image) VALUES (N'G1', N'Mantel', 9, @p)", con)
            cmd.Parameters.Add("@p", SqlDbType.Image).Value = New Byte(600 * 1024 - 1) {}
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim s = Global.My.MySettings.Default
        Dim url = s.URL_upload_to_web_HttpPath
        ' The sizes are counted only with a web address set; nothing answers at this one.
        s.URL_upload_to_web_HttpPath = "http://127.0.0.1:1"
        Try
            Using f As New FormSyncApp
                f.Show()
                Dim sw = Stopwatch.StartNew()
                While f.ToolStripStatusLabelPsize.Text = "图片大小" AndAlso sw.ElapsedMilliseconds < 10000
                    等待(100)
                End While
                Assert.Contains(">500k:[1]", f.ToolStripStatusLabelPsize.Text)
            End Using
        Finally
            s.URL_upload_to_web_HttpPath = url
        End Try
    End Sub

    <Fact>
    Public Sub The_app_data_file_keeps_line_breaks_and_the_last_order_without_status()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'B1', N'Vino" & vbCrLf & "Tinto', 4)")
        Dim cid = MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Cliente Sin Estado'); SELECT MAX(CustomerID) FROM Customers", True)
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, SubTotal, CustomerID) VALUES (GETDATE(), 7, " & cid & ")")
        Dim folder As String
        Using f As New FormSyncApp
            f.Show()
            f.CheckBoxSyncClientLastOrder.Checked = True
            f.导出数据文件ToolStripMenuItem.PerformClick()
            folder = GetType(FormSyncApp).GetField("ftpPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f).ToString().Replace("\"c, "/"c)
        End Using
        ' One break marker for one CRLF; the order without status still fills Remark2 (the last field).
        Assert.Contains("B1;xxx;Vino/nTinto;", File.ReadAllText(folder & "/PRODUCTS.txt"))
        Dim line = File.ReadAllLines(folder & "/Customer.txt").Single(Function(l) l.StartsWith(cid & ";"))
        Assert.Contains(" [] ", line)
    End Sub

    <Fact>
    Public Sub The_b2b_screen_opens_on_the_second_ftp_setting()
        Dim g = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        g.appSetting.FTPs(1).HostName = "127.0.0.1"
        Dim f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormSaveB2B)()
        f.Show()
        Assert.Equal("127.0.0.1", f.TextBoxServer.Text)
        Assert.Equal("", f.TextBoxToken.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub The_b2b_product_export_to_a_server_that_is_down_lists_the_error()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'B2B1', N'Pan', 1)")
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim g = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        g.appSetting.FTPs(1).HostName = "127.0.0.1:" & CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Dim f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormSaveB2B)()
        f.Show()
        f.导出商品ToolStripMenuItem.PerformClick()
        Dim sw = Stopwatch.StartNew()
        While f.ListBoxError.Items.Count = 0 AndAlso sw.ElapsedMilliseconds < 10000
            等待(100)
        End While
        Assert.Contains("传送至Saveb2b 失败", Convert.ToString(f.ListBoxError.Items.Cast(Of Object)().FirstOrDefault()))
        f.Close()
    End Sub

    <Fact>
    Public Sub The_app_file_import_makes_a_purchase_of_its_lines()
        Dim db = Path.Combine(Path.GetTempPath(), "app027t.db3")
        IO.File.Delete(db)
        Using con As New Microsoft.Data.Sqlite.SqliteConnection("Data Source=" & db), cmd = con.CreateCommand()
            con.Open()
            cmd.CommandText = "CREATE TABLE Orders (ID integer PRIMARY KEY); INSERT INTO Orders VALUES (1);" &
                "CREATE TABLE OrderDetails (ProductName, OrderID, Price, c3, c4, c5, Quantity, c7, c8, c9, c10, Total);" &
                "INSERT INTO OrderDetails VALUES ('Pan', 1, 1.5, 0, 0, 0, 4, 0, 0, 0, 0, 6);"
            cmd.ExecuteNonQuery()
        End Using
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'Pan', N'Pan', 2)")
        Using f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormAppSqlite)()
            f.Show()
            f.uploadfile1(db)
            Dim seen = 模态(Sub() f.Button生成单据.PerformClick())
            Assert.Contains(seen, Function(x) x.Contains("成功导入数据1"))
        End Using
        Assert.Equal("4", MsSQL.SQL_quiry1("SELECT CONVERT(int, d.Quantity) FROM [Purchase Details] d JOIN Purchase p ON p.OrderID = d.OrderID WHERE p.Status = N'服务中' AND d.ProductName = N'Pan'", True))
    End Sub

    <Fact>
    Public Sub The_fx_folder_import_by_the_main_menu_timer_keeps_the_program_up()
        Dim dir = Path.Combine(Path.GetTempPath(), "fx027t")
        Directory.CreateDirectory(dir)
        IO.File.WriteAllText(Path.Combine(dir, "pedido.csv"), "a;b" & vbCrLf & "1;2" & vbCrLf)
        Global.My.MySettings.Default.FxDir = dir
        Global.My.MySettings.Default.DianHuoFTP = ""
        Using m As New FormMainMenu
            m.TimerRepeatChkNewOrder = New Timer
            Dim tick = GetType(FormMainMenu).GetMethod("TimerRepeat_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            模态(Sub() tick.Invoke(m, {Nothing, EventArgs.Empty}))
            等待(500)
            模态(Sub() tick.Invoke(m, {Nothing, EventArgs.Empty}))
            等待(500)
            Assert.Contains(". 完成", Global.My.MyProject.Forms.FormFXmain.Text)
            Global.My.MyProject.Forms.FormFXmain.Close()
        End Using
        Global.My.MySettings.Default.FxDir = ""
    End Sub

    ' A file named like one already in DONE is moved there too, not imported again by every run.
    <Fact>
    Public Sub The_fx_folder_import_moves_a_file_whose_name_DONE_already_holds()
        Dim dir = Path.Combine(Path.GetTempPath(), "fx027d")
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(Path.Combine(dir, "DONE"))
        IO.File.WriteAllText(Path.Combine(dir, "DONE", "pedido.csv"), "ayer")
        IO.File.WriteAllText(Path.Combine(dir, "pedido.csv"), String.Join(vbCrLf, {"订单编号 : Y7 客户名称 : Ana 业务员 : Luis,,,,,,",
            "Y7 公司名称 : Ana : Sol : 600,,,,,,", "联系地址 : Sol 1,,,,,,", "B123,,,,,,", ",,,,,,", "订单备注 : nada,,,,,,", ",编号,,,,,", ",P1,,,,2,1.5"}) & vbCrLf)
        Global.My.MySettings.Default.FxDir = dir
        Dim fx = Global.My.MyProject.Forms.FormFXmain
        fx.Show()
        fx.isSilent = True
        fx.GetNewOrdersFX()
        fx.Close()
        Global.My.MySettings.Default.FxDir = ""
        Assert.False(IO.File.Exists(Path.Combine(dir, "pedido.csv")))
        Assert.Equal(2, Directory.GetFiles(Path.Combine(dir, "DONE")).Length)
    End Sub

    <Fact>
    Public Sub The_crash_mail_goes_to_the_mail_server_the_hosts_setting_names()
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim config = tienda_Sql.App.serviceProvider.GetRequiredService(Of Microsoft.Extensions.Configuration.IConfiguration)()
        config("Hosts:mailservice.example") = "127.0.0.1:" & CType(l.LocalEndpoint, Net.IPEndPoint).Port
        ' The server takes the connection and closes it (no TLS here): the mail is not sent, but it came here.
        Dim llegada = Threading.Tasks.Task.Run(Sub() l.AcceptTcpClient().Close())
        Assert.False(DORVOLIO.ClassTools.SentMail("bug", "texto"))
        Assert.True(llegada.Wait(5000))
        l.Stop()
    End Sub

    <Fact>
    Public Sub The_transfer_screen_opens_the_sites_list_with_the_port_and_the_remote_product_sync()
        Global.My.MySettings.Default.RemotePort = 1433
        Dim f = Global.My.MyProject.Forms.FormRemoteSentDiaoBo
        f.Show()
        f.同步商品表ToolStripMenuItem.PerformClick()
        Assert.True(Global.My.MyProject.Forms.FormRemoteSync.Visible)
        Global.My.MyProject.Forms.FormRemoteSync.Close()
        f.设置ToolStripMenuItem.PerformClick()
        Dim sites = Application.OpenForms.OfType(Of FormRemoteConfig)().Last()
        sites.NumericUpDownRemotePort.Value = _server.Port
        sites.ButtonSave.PerformClick()
        Assert.Equal(CDec(_server.Port), Global.My.MySettings.Default.RemotePort)
        sites.Close()
    End Sub

    ' 远程设置's 保存 stores a site's name edited in its grid (SqlCommandBuilder's key-info batch, ending in
    ' " SET NO_BROWSETABLE OFF" with no ';', is taken as SQL Server takes it).
    <Fact>
    Public Sub The_sites_list_stores_a_site_edited_in_its_grid()
        MsSQL.SQL_quiry1("INSERT INTO RemoteStrs (Name, SQL, DDNS) VALUES (N'shop2', N'127.0.0.1', 0), (N'shop3', N'127.0.0.3', 0)")
        Dim f = Global.My.MyProject.Forms.FormRemoteSentDiaoBo
        f.Show()
        f.设置ToolStripMenuItem.PerformClick()
        Dim sites = Application.OpenForms.OfType(Of FormRemoteConfig)().Last()
        Dim g = sites.DataGridView1
        g.CurrentCell = g("Name", 0)
        g.BeginEdit(True)
        g.EditingControl.Text = "tienda2"
        g.EditingControl.Focus()
        g.EditingControl.PreProcessMessage(New Message With {.HWnd = g.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Enter)})
        sites.ButtonSave.PerformClick()
        Assert.Equal("tienda2", MsSQL.SQL_quiry1("SELECT Name FROM RemoteStrs WHERE SQL = N'127.0.0.1'", True))
        sites.Close()
    End Sub

    ' U8接口 (FormU8main, as the menu makes it) on a U8-shaped source: a second catalog reached through the
    ' string its 链接助手 (FormRemoteConStrAgente) builds. The customer and its delivery notes fill, 合并 merges the
    ' ticked notes, 导入 stores the customer and pastes the merged lines into FormPurchaseDirect20, whose add (run
    ' by itself for the customer) stores their products and the customer's sale of their quantities.
    <Fact>
    Public Sub U8_imports_the_customer_and_its_merged_delivery_notes_into_a_sale_through_the_direct_entry()
        Using u8 As New SqlClient.SqlConnection(_server.ConnectionString("u8027t"))
            u8.Open()
            Call New SqlClient.SqlCommand(
                "CREATE TABLE Customer (cCusCode nvarchar(20), cCusName nvarchar(98), cCusRegCode nvarchar(50), cCusAddress nvarchar(255), cCusDefine9 nvarchar(60), cCusDefine10 nvarchar(60), cCusPostCode nvarchar(30), cCusPhone nvarchar(100));" &
                "CREATE TABLE DispatchList (DLID int, cDLCode nvarchar(30), cSOCode nvarchar(30), dDate datetime, cMemo nvarchar(255), cCusCode nvarchar(20), cCusName nvarchar(98), cDefine14 nvarchar(120));" &
                "CREATE TABLE DispatchLists (DLID int, cInvCode nvarchar(60), cInvName nvarchar(255), iTaxUnitPrice money, iQuantity float, iSum money);" &
                "INSERT INTO Customer VALUES (N'C01', N'Bar Sol', N'B123', N'Calle 1', N'Sevilla', N'Andalucia', N'41001', N'954000');" &
                "INSERT INTO DispatchList VALUES (1, N'DL1', N'SO1', '2026-12-01', N'', N'C01', N'Bar Sol', N'954000');" &
                "INSERT INTO DispatchList VALUES (2, N'DL2', N'SO2', '2026-12-02', N'', N'C01', N'Bar Sol', N'954000');" &
                "INSERT INTO DispatchList VALUES (3, N'DL3', N'SO3', '2026-12-03', N'', N'C01', N'Bar Sol', N'954000');" &
                "INSERT INTO DispatchLists VALUES (1, N'U1', N'Agua', 1, 2, 2); INSERT INTO DispatchLists VALUES (2, N'U1', N'Agua', 1, 3, 3);" &
                "INSERT INTO DispatchLists VALUES (2, N'U2', N'Vino', 5, 1, 5); INSERT INTO DispatchLists VALUES (3, N'U2', N'Vino', 5, 9, 45)", u8).ExecuteNonQuery()
        End Using
        ' The shop's own first customer (ID 1, the counter sale's) is there before.
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Customers", True) = "0" Then MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Contado')")
        Dim f = CType(Activator.CreateInstance(GetType(FormU8main)), FormU8main)
        f.Show()
        ' 链接助手: the dialog takes the stand-in's server and the U8 catalog, OK.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.OfType(Of FormRemoteConStrAgente)().FirstOrDefault()
                               If d Is Nothing OrElse Not d.Visible Then Return
                               d.TextBoxServer.Text = "127.0.0.1," & _server.Port
                               d.TextBoxDB.Text = "u8027t"
                               d.OK_Button.PerformClick()
                           End Sub
        t.Start()
        f.TabControl1.SelectedTab = f.TabPage设置
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.LinkLabel16, {New LinkLabelLinkClickedEventArgs(f.LinkLabel16.Links(0))})
        t.Dispose()
        Assert.Contains("Initial Catalog=u8027t", Global.My.MySettings.Default.u8Server)

        f.TabControl1.SelectedTab = f.TabPage导入单据
        f.TextBox客户编号.Text = "C01"
        f.Button查找客户单据.PerformClick()
        Assert.Equal("Bar Sol", f.DataGridView客户资料.Rows(0).Cells("客户名称").Value)
        Assert.Equal(3, f.DataGridView客户单据列表.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        For Each r As DataGridViewRow In f.DataGridView客户单据列表.Rows
            If {"DL1", "DL2"}.Contains(CStr(r.Cells("发货单号").Value)) Then r.Cells("选择").Value = True
        Next
        f.Button合并.PerformClick()
        Dim 合并 = f.DataGridView合并单据内容.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "x" & CDec(r.Cells("数量").Value)).ToList()
        Assert.Equal({"U1x5", "U2x1"}, 合并)

        Dim seen = 模态(Sub()
                           f.Button导入.PerformClick()
                           Dim sw = Stopwatch.StartNew()
                           Do While sw.ElapsedMilliseconds < 30000 AndAlso MsSQL.SQL_quiry1("SELECT COUNT(*) FROM [Order Details] d JOIN Orders o ON o.OrderID = d.OrderID JOIN Customers c ON c.CustomerID = o.CustomerID WHERE c.VIPID = N'C01'", True) <> "2"
                               等待(200)
                           Loop
                       End Sub)
        ' The sale's own notice (快速录入-销售 : its number) is the one box on the way.
        Assert.Contains(":快速录入-销售 : ", Assert.Single(seen))
        Assert.Equal("Bar Sol|Sevilla|954000", MsSQL.SQL_quiry1("SELECT CompanyName + N'|' + City + N'|' + Phone FROM Customers WHERE VIPID = N'C01'", True))
        ' The merged lines in the direct entry (code, code, name, price, price, the pack sizes left empty, quantity),
        ' added as products and as the customer's sale.
        Dim pd = Application.OpenForms.OfType(Of FormPurchaseDirect20)().Single()
        Assert.Equal({"U1|Agua|5", "U2|Vino|1"}, pd.dgv录入.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(0).Value) <> "").Select(Function(r) r.Cells(0).Value & "|" & r.Cells(2).Value & "|" & r.Cells("Quantity").Value))
        Assert.Equal("VINO", MsSQL.SQL_quiry1("SELECT ProductName FROM Products WHERE UserCode = N'U2'", True))
        Dim cid = MsSQL.SQL_quiry1("SELECT CustomerID FROM Customers WHERE VIPID = N'C01'", True)
        Assert.Equal("2|10", MsSQL.SQL_quiry1("SELECT CONVERT(nvarchar(9), COUNT(*)) + N'|' + CONVERT(nvarchar(9), CONVERT(int, SUM(d.Quantity * d.UnitPrice))) FROM [Order Details] d JOIN Orders o ON o.OrderID = d.OrderID WHERE o.CustomerID = " & cid, True))
        Application.OpenForms.OfType(Of FormPurchaseDirect20)().ToList().ForEach(Sub(x) x.Close())
        Global.My.MyProject.Forms.FormImportCustomer.Close()
        f.Close()
    End Sub

End Class
