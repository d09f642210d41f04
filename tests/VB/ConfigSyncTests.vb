Imports System.IO
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading.Tasks
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's settings and sync screens (FormRemoteSync, FormSyncApp, FormConfigOld …), on the program's
' schema in the SQL Server stand-in: this shop is sync027a, the other site sync027b.
Public Class ConfigSyncTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(server As SqlServerStandIn)
        _server = server
        For Each catalog In {"sync027b", "sync027a"}
            ModuleMain.ConPublic = New SqlConnection(server.ConnectionString(catalog))
            MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
            If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Continue For
            Using con As New SqlConnection(MsSQL.ConnectionString)
                con.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub The_remote_sync_writes_the_listed_products_into_the_chosen_site()
        MsSQL.SQL_quiry1("INSERT INTO RemoteStrs (Name, [SQL]) VALUES (N'sync027b', N'127.0.0.1')")
        Using remote As New SqlConnection(_server.ConnectionString("sync027b")), cmd As New SqlCommand("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'S1', N'Viejo', 1)", remote)
            remote.Open()
            cmd.ExecuteNonQuery()
        End Using
        Global.My.MySettings.Default.RemotePort = _server.Port
        Global.My.MySettings.Default.OrdersSyncPriceChange = False
        Using f As New FormRemoteSync
            f.Show()
            f.InitRemote()
            Dim list As New DataTable
            list.Columns.Add("UserCode")
            list.Columns.Add("ProductName")
            list.Columns.Add("UnitPrice", GetType(Decimal))
            list.Rows.Add("S1", "Sandía", 2.5D)
            list.Rows.Add("S2", "Melón", 3D)
            f.ProductsBindingSource.DataSource = list
            f.synnc()
        End Using
        Using remote As New SqlConnection(_server.ConnectionString("sync027b")), cmd As New SqlCommand("SELECT UserCode + N'=' + ProductName FROM Products ORDER BY UserCode", remote)
            remote.Open()
            Dim rows As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    rows.Add(r.GetString(0))
                End While
            End Using
            Assert.Equal({"S1=Sandía", "S2=Melón"}, rows.ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' An FTP server on this machine that takes one file (STOR, passive mode) and lists an empty folder (NLST):
    ''' gives its port and the task that yields the path and the bytes it received.
    ''' </summary>
    Friend Shared Function FTP服务器(ByRef port As Integer) As Task(Of KeyValuePair(Of String, Byte()))
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        port = CType(l.LocalEndpoint, IPEndPoint).Port
        Return Task.Run(Function()
                            Using c = l.AcceptTcpClient(), s = c.GetStream(), r As New StreamReader(s), w As New StreamWriter(s) With {.AutoFlush = True, .NewLine = vbCrLf}
                                Dim data As TcpListener = Nothing
                                w.WriteLine("220 ok")
                                Do
                                    Dim line = r.ReadLine()
                                    If line Is Nothing Then Exit Do
                                    Select Case line.Split(" "c)(0).ToUpperInvariant()
                                        Case "USER" : w.WriteLine("331 pw")
                                        Case "PASS" : w.WriteLine("230 in")
                                        Case "PWD" : w.WriteLine("257 ""/""")
                                        Case "PASV"
                                            data = New TcpListener(IPAddress.Loopback, 0)
                                            data.Start()
                                            Dim p = CType(data.LocalEndpoint, IPEndPoint).Port
                                            w.WriteLine(String.Format("227 Entering Passive Mode (127,0,0,1,{0},{1})", p \ 256, p Mod 256))
                                        Case "STOR"
                                            w.WriteLine("150 go")
                                            Using dc = data.AcceptTcpClient(), ms As New MemoryStream
                                                dc.GetStream().CopyTo(ms)
                                                data.Stop()
                                                w.WriteLine("226 done")
                                                l.Stop()
                                                Return New KeyValuePair(Of String, Byte())(line.Substring(5), ms.ToArray())
                                            End Using
                                        Case "NLST"
                                            w.WriteLine("150 list")
                                            data.AcceptTcpClient().Close()
                                            data.Stop()
                                            w.WriteLine("226 done")
                                        Case Else : w.WriteLine("200 ok")
                                    End Select
                                Loop
                                Return New KeyValuePair(Of String, Byte())("", Nothing)
                            End Using
                        End Function)
    End Function

    <Fact>
    Public Sub The_app_sync_sends_its_data_file_to_the_web()
        Dim s = Global.My.MySettings.Default
        s.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim port As Integer
        Dim recibido = FTP服务器(port)
        Dim g = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        g.appSetting.FTPs = New List(Of DORVOLIO.Models.Entity.FtpSetting) From {New DORVOLIO.Models.Entity.FtpSetting With {.HostName = "127.0.0.1", .Port = port, .Username = "shop", .Password = "pw"}}
        s.dhZIP = False
        Dim carpeta = Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, "FTP")
        Directory.CreateDirectory(carpeta)
        File.WriteAllText(Path.Combine(carpeta, "dsorder2013.db3"), "productos")
        Using f As New FormSyncApp
            f.上传数据文件ToolStripMenuItem.PerformClick()
            Assert.True(recibido.Wait(20000))
            Assert.Equal("sync/dsorder2013.db3", recibido.Result.Key.TrimStart("/"c))
            Assert.Equal("productos", Text.Encoding.UTF8.GetString(recibido.Result.Value))
            Assert.Equal("上传数据文件完成", f.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_app_sync_picture_list_goes_on_from_the_current_row_to_the_last()
        Dim s = Global.My.MySettings.Default
        s.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'RP1', N'8400000000401', N'Foto', 1)")
        Dim port As Integer
        Dim servidor = FTP服务器(port)
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)().appSetting.FTPs = New List(Of DORVOLIO.Models.Entity.FtpSetting) From {New DORVOLIO.Models.Entity.FtpSetting With {.HostName = "127.0.0.1", .Port = port, .Username = "shop", .Password = "pw"}}
        Dim antes = (s.remoteStockFiter, s.FiterBarcode)
        s.remoteStockFiter = False
        s.FiterBarcode = False
        Try
            Using f As New FormSyncApp
                f.Show()
                f.CheckBox数据库有图片.CheckState = CheckState.Indeterminate
                ' 继续 (CheckBox2): the bar covers the rows from the current one on.
                f.CheckBox2.Checked = True
                Assert.Empty(ProductsMoreTests.模态(Sub() f.查询同步图片表ToolStripMenuItem.PerformClick(), ""))
            End Using
        Finally
            s.remoteStockFiter = antes.Item1
            s.FiterBarcode = antes.Item2
        End Try
    End Sub

    <Fact>
    Public Sub The_app_sync_timestamp_update_gives_the_sync_button_back_when_a_stored_picture_cannot_be_read()
        Global.My.MySettings.Default.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, ProductName5, UnitPrice, [Image]) VALUES (N'TS1', N'8400000000501', N'Roto', N'web', 1, 0x0102)")
        Dim port As Integer
        Dim servidor = FTP服务器(port)
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)().appSetting.FTPs = New List(Of DORVOLIO.Models.Entity.FtpSetting) From {New DORVOLIO.Models.Entity.FtpSetting With {.HostName = "127.0.0.1", .Port = port, .Username = "shop", .Password = "pw"}}
        Using f As New FormSyncApp
            f.Show()
            ' The run ends at the picture that is no image; TimerRepeat syncs only while the button shows its own caption.
            Assert.Single(ProductsMoreTests.模态(Sub() f.升级图片时间戳ToolStripMenuItem.PerformClick(), ""))
            Assert.Equal("发送点货版数据", f.ButtonSync.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_cloud_cache_update_is_no_longer_busy_after_a_run_with_no_files()
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim g = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        Dim antes = g.FolderPath
        Dim busy As Boolean
        ' An empty cache folder: the run has no files to send.
        g.FolderPath = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Try
            Using f As New FormDropbox
                f.Show()
                f.Button更新缓存.PerformClick()
                ProductsMoreTests.等(Function() Not g.IsBusy)
                busy = g.IsBusy
                g.IsBusy = False
            End Using
        Finally
            g.FolderPath = antes
        End Try
        Assert.False(busy)
    End Sub

    <Fact>
    Public Sub The_local_picture_scan_goes_on_from_the_current_row_to_the_last()
        Dim s = Global.My.MySettings.Default
        s.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'ZZ9', N'8400000000901', N'Ultimo', 1)")
        Dim carpeta = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(carpeta)
        File.WriteAllText(Path.Combine(carpeta, "ZZ9.jpg"), "jpg")
        Dim antes = (s.remoteStockFiter, s.FiterBarcode, s.ProductsPicPath)
        s.remoteStockFiter = False
        s.FiterBarcode = False
        s.ProductsPicPath = carpeta
        Try
            Using f As New FormSyncApp
                f.Show()
                ' skip (CheckBox2): the scan goes on from the current row, here the first.
                f.CheckBox2.Checked = True
                Assert.Empty(ProductsMoreTests.模态(Sub() f.ToolStripButtonScanLocalFile.PerformClick(), ""))
                Dim ultimo = f.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow)().Last()
                Assert.Equal("ZZ9", ultimo.Cells("QUserCode").Value)
                Assert.EndsWith("ZZ9.jpg", CStr(ultimo.Cells("Column1").Value))
            End Using
        Finally
            s.remoteStockFiter = antes.Item1
            s.FiterBarcode = antes.Item2
            s.ProductsPicPath = antes.Item3
        End Try
    End Sub

    <Fact>
    Public Sub The_picture_export_by_product_code_copies_the_picture_of_a_product_with_no_barcode()
        Global.My.MySettings.Default.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'NB1', N'Sin codigo', 1)")
        Dim carpeta = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(carpeta)
        Dim foto = Path.Combine(carpeta, "foto.jpg")
        File.WriteAllText(foto, "jpg")
        Using f As New FormSyncApp
            f.Show()
            ProductsMoreTests.模态(Sub() f.ToolStripButtonScanLocalFile.PerformClick(), "")
            f.RadioButton2.Checked = True
            Dim fila = f.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("QUserCode").Value) = "NB1")
            f.复制为新文件(foto, fila.Index, carpeta)
        End Using
        Assert.Equal("jpg", File.ReadAllText(Path.Combine(carpeta, "NB1.jpg")))
    End Sub

    <Fact>
    Public Sub The_old_settings_dialog_keeps_the_date_format_and_the_tax_type_chosen()
        Global.My.MySettings.Default.DateFormat = 0
        Global.My.MySettings.Default.Save()
        Using f As New FormConfigOld
            f.Show()
            f.ComboBoxDate.SelectedIndex = 2
            f.TaxTypeComboBox.SelectedIndex = 1
            Assert.Equal(2, Global.My.MySettings.Default.DateFormat)
            Assert.Equal(1, Global.My.MySettings.Default.DefaultTaxType)
            f.ButtonCancel.PerformClick()
        End Using
        Assert.Equal(0, Global.My.MySettings.Default.DateFormat)
    End Sub

    <Fact>
    Public Sub The_old_settings_dialog_clears_the_sales_between_the_dates_only()
        MsSQL.SQL_quiry1("DELETE FROM Orders")
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, OrderDate) VALUES (1, '2020-03-10')")
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, OrderDate) VALUES (1, '2021-06-01')")
        Using f As New FormConfigOld
            f.Show()
            f.RadioButtonCusTim.Checked = True
            f.DateTimePickerStart.Value = New Date(2020, 1, 1)
            f.DateTimePickerEnd.Value = New Date(2020, 12, 31)
            f.清除数据(True, False, False, False, False)
        End Using
        Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Orders", True))
        Assert.Equal("2021", MsSQL.SQL_quiry1("SELECT YEAR(OrderDate) FROM Orders", True))
    End Sub

    <Fact>
    Public Sub The_settings_screen_keeps_the_date_format_and_shows_today_in_it()
        Using f As New FormConfig
            ' FormConfig's designer is not in the first commit: the two controls are given here.
            f.B0012_DateShowFormatEfec_Label = New Label
            f.B0011_DateShowFormat_ComboBox = New ComboBox
            f.B0011_DateShowFormat_ComboBox.Items.AddRange({"d/M/yyyy  H:mm", "short", "long"})
            f.B0011_DateShowFormat_ComboBox.SelectedIndex = 1
            Assert.Equal(1, Global.My.MySettings.Default.DateFormat)
            Assert.Equal(Now.ToShortDateString(), f.B0012_DateShowFormatEfec_Label.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_main_menu_opens_the_assembly_order_from_its_help_menu()
        Global.My.MySettings.Default.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Using m As New FormMainMenu
            m.TSMenuItem_MM_Help_组装单.PerformClick()
            Assert.True(Global.My.MyProject.Forms.FormDensenPC.Visible)
            Global.My.MyProject.Forms.FormDensenPC.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_app_sync_scan_names_a_photo_found_under_its_barcode_by_the_products_code()
        Dim s = Global.My.MySettings.Default
        s.ConnectionString = _server.ConnectionString("sync027a")
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'LP1', N'8400000000301', N'Jarra', 3)")
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'LP2', N'8400000000302', N'Cuenco', 2)")
        Dim carpeta = Path.Combine(Path.GetTempPath(), "sync027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim antes = (s.ProductsPicPath, s.remoteStockFiter, s.FiterBarcode)
        s.ProductsPicPath = carpeta
        s.remoteStockFiter = False
        s.FiterBarcode = False
        Try
            Using f As New FormSyncApp
                f.Show()
                ' 扫描本地图片 lists the products (no photo yet).
                f.ToolStripButtonScanLocalFile.PerformClick()
                Dim fila = f.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("QUserCode").Value) = "LP1").Index
                ' Jarra's photo only under its barcode, while the list stands on Cuenco.
                Using bmp As New Drawing.Bitmap(4, 4)
                    bmp.Save(Path.Combine(carpeta, "8400000000301.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
                End Using
                f.ProductsRemoteBindingSource.Position = f.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("QUserCode").Value) = "LP2").Index
                GetType(FormSyncApp).GetMethod("处理本地图片_自动命名为编号JPG", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {fila, Type.Missing})
            End Using
            Assert.Equal({"LP1.jpg"}, Directory.GetFiles(carpeta).Select(Function(x) Path.GetFileName(x)).ToArray())
        Finally
            s.ProductsPicPath = antes.Item1
            s.remoteStockFiter = antes.Item2
            s.FiterBarcode = antes.Item3
            Directory.Delete(carpeta, True)
        End Try
    End Sub

End Class
