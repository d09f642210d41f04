Imports System.Drawing
Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's photo import (FormProductPhotoImp): its scan of the picture folder and of the database, on
' the program's schema in the SQL Server stand-in.
Public Class PhotoImpTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("photo027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub The_scan_marks_the_local_pictures_and_those_the_database_holds()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'PI1', N'8400000000101', N'Jarra', 3)")
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'PI2', N'8400000000102', N'Cuenco', 2)")
        Dim carpeta = Path.Combine(Path.GetTempPath(), "photo027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim photo = Path.Combine(carpeta, "PI1.jpg")
        Using bmp As New Bitmap(4, 4)
            bmp.Save(photo, Imaging.ImageFormat.Jpeg)
        End Using
        With Global.My.MySettings.Default
            .ProductsPicPath = carpeta
            .remoteStockFiter = False
            .FiterBarcode = False
        End With
        Using f As New FormProductPhotoImp
            f.Show()
            Dim fila = Function(code As String) f.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("QUserCode").Value) = code)

            f.ToolStripButtonScanLocalFileAndDB.PerformClick()
            Assert.EndsWith("PI1.jpg", CStr(fila("PI1").Cells("Column1").Value))
            Assert.Equal("False", CStr(fila("PI1").Cells("ColumnDBPic").Value))
            Assert.Equal("False", CStr(fila("PI2").Cells("Column1").Value))

            ' Once the picture is in the database the scan says so.
            ModuleMain.saveDB(photo, "PI1", True)
            f.ToolStripButtonScanLocalFileAndDB.PerformClick()
            Assert.Equal("True", CStr(fila("PI1").Cells("ColumnDBPic").Value))
            Assert.Equal("False", CStr(fila("PI2").Cells("ColumnDBPic").Value))
        End Using
    End Sub

    <Fact>
    Public Sub The_home_page_shows_the_pictures_of_the_local_home_folder()
        MsSQL.SQL_quiry1("INSERT INTO home (Name, Description) VALUES (N'-广告-', N'')")
        MsSQL.SQL_quiry1("INSERT INTO home (Name, Description) VALUES (N'广告1', N'banners1.jpg')")
        Dim carpeta = Path.Combine(Path.GetTempPath(), "photo027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(carpeta, "Bakup", "Photo", "home"))
        Using bmp As New Bitmap(6, 3)
            bmp.Save(Path.Combine(carpeta, "Bakup", "Photo", "home", "banners1.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Dim antes = ModuleMain.AppPath
        ModuleMain.AppPath = carpeta
        Try
            Using f As New FormProductPhotoImp
                f.Show()
                f.TabControl1.SelectedTab = f.TabPage2
                f.ButtonLoadFromLocalPIC.PerformClick()
                ' The advert's box stands for home row 2, whose file is banners1.jpg.
                Assert.Equal(New Size(6, 3), f.PictureBoxAD.Image.Size)
            End Using
        Finally
            ModuleMain.AppPath = antes
        End Try
    End Sub

    ' The picture import with no folder chosen yet takes the program's picture folder, and each
    ' picture's line starts with its file name.
    <Fact>
    Public Sub The_picture_import_with_no_folder_chosen_copies_the_lines_of_the_programs_pictures()
        Dim carpeta = Path.Combine(Path.GetTempPath(), "photo027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(carpeta, "Bakup", "Photo"))
        Using bmp As New Bitmap(4, 4)
            bmp.Save(Path.Combine(carpeta, "Bakup", "Photo", "8410003000035.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Global.My.MySettings.Default.ProductsPicPath = ""
        Dim antes = ModuleMain.AppPath
        ModuleMain.AppPath = carpeta
        Dim 框 As New List(Of String)
        Dim 异常 As New List(Of Exception)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       框.Add(box.Text & " " & Convert.ToString(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(box)))
                                       box.Close()
                                   Next
                               End Sub
        Dim 听 As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventHandler = Sub(o, e) 异常.Add(e.Exception)
        AddHandler Global.My.MyProject.Application.UnhandledException, 听
        Try
            在主菜单(_cs, Sub(menu)
                          menu.图片导入导出ToolStripMenuItem.PerformClick()
                          Dim f = Application.OpenForms.OfType(Of FormProductPhotoImp)().Last()
                          timer.Start()
                          f.ToolStripButton6.PerformClick()
                          timer.Stop()
                          Assert.StartsWith("8410003000035" & vbTab & "8410003000035" & vbTab & "8410003000035" & vbTab & "0" & vbTab & "0", My.Computer.Clipboard.GetText())
                          Assert.Empty(异常)
                          Assert.Contains(框, Function(t) t.Contains("数据已经复制"))
                          f.Close()
                      End Sub)
        Finally
            timer.Dispose()
            RemoveHandler Global.My.MyProject.Application.UnhandledException, 听
            ModuleMain.AppPath = antes
        End Try
    End Sub

    ' The picture import of a chosen folder's two pictures, named by barcode, makes two products through the
    ' direct entry it opens (FormPurchaseDirect20, as the program makes it): its paste, then its add.
    <Fact>
    Public Sub The_picture_import_makes_a_product_of_each_picture_through_the_direct_entry()
        Dim carpeta = Path.Combine(Path.GetTempPath(), "photo027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        For Each code In {"8410003000035", "8410004000042"}
            Using bmp As New Bitmap(4, 4)
                bmp.Save(Path.Combine(carpeta, code & ".jpg"), Imaging.ImageFormat.Jpeg)
            End Using
        Next
        Global.My.MySettings.Default.ProductsPicPath = carpeta
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(box) box.Close())
        Try
            在主菜单(_cs, Sub(menu)
                          menu.图片导入导出ToolStripMenuItem.PerformClick()
                          Dim f = Application.OpenForms.OfType(Of FormProductPhotoImp)().Last()
                          timer.Start()
                          f.ToolStripButton6.PerformClick()
                          Dim entry = Application.OpenForms.OfType(Of FormPurchaseDirect20)().Last()
                          Dim sw = Stopwatch.StartNew()
                          Do While sw.ElapsedMilliseconds < 20000 AndAlso Not "8410004000042".Equals(entry.dgv录入.Rows(1).Cells(0).Value)
                              Application.DoEvents()
                          Loop
                          entry.Button执行添加.PerformButtonClick()
                          timer.Stop()
                          entry.Close()
                          f.Close()
                      End Sub)
        Finally
            timer.Dispose()
        End Try
        Assert.Equal("2", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Products WHERE UserCode IN (N'8410003000035', N'8410004000042') AND BarCode = UserCode", True))
    End Sub

    ' The upload's scan while the web answers "F" to its lists: it ends on the connection failure. (The web
    ' stops after ten seconds, so that a scan that asks again and again ends too.)
    <Fact>
    Public Sub The_upload_scan_ends_when_the_web_answers_F()
        Global.My.MySettings.Default.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim port As Integer
        ConfigSyncTests.FTP服务器(port)
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)().appSetting.FTPs = New List(Of DORVOLIO.Models.Entity.FtpSetting) From {New DORVOLIO.Models.Entity.FtpSetting With {.HostName = "127.0.0.1", .Port = port, .Username = "shop", .Password = "pw"}}
        Dim web As New Net.HttpListener
        web.Prefixes.Add("http://127.0.0.1:" & (port + 1) & "/")
        web.Start()
        Task.Run(Sub()
                     Do
                         Dim c = web.GetContext()
                         c.Response.OutputStream.Write(New Byte() {70}, 0, 1)
                         c.Response.Close()
                     Loop
                 End Sub)
        Global.My.MySettings.Default.URL_upload_to_web_HttpPath = "http://127.0.0.1:" & (port + 1)
        Using stopper As New Threading.Timer(Sub(o) web.Stop(), Nothing, 10000, Threading.Timeout.Infinite), f As New FormProductPhotoImp
            f.Show()
            ' Its folders, then the scan, as its button (left disabled by the screen) starts them.
            For Each paso In {"同步目录", "scanfiles"}
                GetType(FormProductPhotoImp).GetMethod(paso, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
            Next
            Assert.Equal("网络连接故障，请检查是否连接上internet。", f.ToolStripStatusLabel3.Text)
        End Using
    End Sub
End Class
