Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's sync screens and external interfaces ([T]) opened as the program opens them, on the program's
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
        ' [Y] each line carries its product, found by its code, as a line typed into the sale does
        Assert.Equal("2", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM [Order Details] d JOIN Orders o ON o.OrderID = d.OrderID JOIN Products p ON p.ProductID = d.ProductID WHERE o.sn IN (N'M1', N'M2') AND d.BarCode = N'8400000000991' AND d.Tax = p.Tax", True))
    End Sub

    ' [W] 编辑 on a mini order (its row's 编辑 cell): a phone that matches no customer opens FormMiniOrderEdit on a new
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

    ' [X] 10: 远程设置's 保存 stores a site's name edited in its grid (SqlCommandBuilder's key-info batch, ending in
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

End Class
