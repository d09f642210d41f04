Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' The forms written for 027 that the product, purchase and sync screens open, each opened by
' its caller's own code (its button, menu item or link), on the program's schema (Data/jalvitia.sql)
' in the SQL Server stand-in, after the program's start (App.Main).
Public Class CallersProductsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn
    Private ReadOnly _cs As String
    ''' <summary>The boxes that showed while a dialog was awaited, other than the one awaited.</summary>
    Private ReadOnly _其他 As New List(Of String)
    ''' <summary>The errors the program's handler of the UI thread's exceptions took (it then ends the program's forms).</summary>
    Private Shared ReadOnly _异常 As New List(Of String)

    Public Sub New(server As SqlServerStandIn)
        _server = server
        _cs = server.ConnectionString("callers027p")
        ModuleMain.ConPublic = New SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        Global.My.MySettings.Default.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        _异常.Clear()
        SyncLock _异常
            Static 已听 As Boolean
            If Not 已听 Then AddHandler Global.My.MyProject.Application.UnhandledException, Sub(o, e) _异常.Add(e.Exception.ToString())
            已听 = True
        End SyncLock
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlConnection(_cs)
                con.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
                Call New SqlCommand("INSERT INTO Categories (CategoryName) VALUES (N'Fruta'); INSERT INTO Suppliers (CompanyName) VALUES (N'Huerta SL'); " &
                                    "INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'1', N'8400000000011', N'Pera', 2, 5); " &
                                    "INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'2', N'8400000000028', N'Kiwi', 3, 4); " &
                                    "CREATE TABLE BarCode (ID int IDENTITY(1,1) PRIMARY KEY, UserCode nvarchar(128), BarCode nvarchar(128), Name nvarchar(255) NOT NULL, Price money, pic nvarchar(128), Stock float, PcName nvarchar(128))", con).ExecuteNonQuery()
                ' (The purchase's label table, which the purchase makes on SQL Server itself through
                ' sysobjects and a CREATE TABLE … ON [PRIMARY] the stand-in does not take.)
            End Using
        End If
        ' Logged in as the shop's admin, with the shop's setting the product editor reads.
        Assert.True(FormLogin.登录("admin", ""))
        ConfigLocalOld.save_configLocal("EnableForceUpdateProductNameToOrders", "False", "强制更新单据商品名称")
        ' The program's store (FreeSql) on the same database, as the start opens it.
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "callers027p"
        state.connectionString = _cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs, Nothing, True)
    End Sub

    ''' <summary>
    ''' Does 做 (the caller's click that opens a dialog) and, once a T shows, hands it to 答 and
    ''' closes it when 答 has not. Any other box that shows meanwhile is closed and noted in _其他
    ''' (unless its text starts with one of 已知, "|" between them: boxes the caller is known to show here).
    ''' Returns the T that showed (Nothing when none did).
    ''' </summary>
    Private Function 对话框(Of T As Form)(做 As Action, Optional 答 As Action(Of T) = Nothing, Optional 已知 As String = Nothing) As T
        Dim shown As T = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso TypeOf x IsNot T).ToList()
                                       Dim text = Convert.ToString(other.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(other))
                                       If 已知 Is Nothing OrElse Not 已知.Split("|"c).Any(Function(k) text.StartsWith(k)) Then _其他.Add(other.GetType().Name & ": " & other.Text & " " & text)
                                       other.Close()
                                   Next
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible OrElse shown IsNot Nothing Then Return
                                   shown = f
                                   答?.Invoke(f)
                                   If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                               End Sub
        timer.Start()
        Try
            做()
        Finally
            timer.Dispose()
        End Try
        Assert.True(_其他.Count = 0, String.Join(vbLf, _其他))
        Assert.True(_异常.Count = 0, String.Join(vbLf, _异常))
        Return shown
    End Function

    ''' <summary>Does 做 where no dialog is awaited: a box that shows is closed and fails the test.</summary>
    Private Sub 无对话框(做 As Action, Optional 已知 As String = Nothing)
        对话框(Of 无)(做, Nothing, 已知)
    End Sub

    ''' <summary>No form is of this type: 无对话框 awaits none.</summary>
    Private NotInheritable Class 无
        Inherits Form
    End Class

    ''' <summary>The T a caller showed (not as a dialog), found open and visible.</summary>
    Private Shared Function 已打开(Of T As Form)() As T
        Application.DoEvents()
        Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
        Assert.NotNull(f)
        Assert.True(f.Visible)
        Return f
    End Function

    ''' <summary>Raises a control's event as the user's click would (On… of its class).</summary>
    Private Shared Sub 引发(target As Object, method As String, args As EventArgs)
        Dim m As MethodInfo = Nothing
        Dim t = target.GetType()
        Do While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        Loop
        m.Invoke(target, {args})
    End Sub

    ''' <summary>Brings a control's tab pages to the front, as the user does before clicking it.</summary>
    Private Shared Sub 翻到(c As Control)
        Do While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        Application.DoEvents()
    End Sub

    Private Shared Sub 点击链接(link As LinkLabel)
        引发(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(If(link.Links.Count > 0, link.Links(0), Nothing)))
    End Sub

    ''' <summary>A new supplier typed into FormSupplierDetails and saved.</summary>
    Private Shared Function 新供应商(name As String) As Action(Of FormSupplierDetails)
        Return Sub(f)
                   f.Controls.Find("CompanyName", True)(0).Text = name
                   f.OK_Button.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' While the category list is open a category is added (as its grid saves a typed row); the
    ''' list shows the categories it has.
    ''' </summary>
    Private Function 新类别(name As String) As Action(Of FormCategories)
        Return Sub(f)
                   MsSQL.SQL_quiry1("INSERT INTO Categories (CategoryName) VALUES (N'" & name & "')")
               End Sub
    End Function

    <Fact>
    Public Sub The_product_editor_opens_its_supplier_category_code_barcode_and_scan_helpers()
        Using editor = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormProductEditor20)()
            editor.Edit_Usercode = "1"
            ' Under Mono the load says 商品LOAD错误 (its 下架 check box is bound by CheckState, and
            ' Mono's binding turns no Boolean into a CheckState); the rest of the load goes on.
            无对话框(Sub()
                       editor.Show()
                       Application.DoEvents()
                   End Sub, "商品LOAD错误")

            ' (The buttons of the 高级 page are clicked where they are: under Mono, bringing that page
            ' up binds its offer date pickers to the product's empty dates, which Mono's binding
            ' throws on, and the program's handler of that error closes its forms.)
            ' 添加供应商: the supplier added is in the editor's list at once.
            Assert.NotNull(对话框(Sub() 引发(editor.ButtonAddSuoolier, "OnClick", EventArgs.Empty), 新供应商("Frutas Ed20 SL")))
            Assert.Contains(editor.JalvitiaDataSet.Suppliers, Function(r) r.CompanyName = "Frutas Ed20 SL")

            ' 添加类别: the category added while the list was open is in the editor's list.
            Assert.NotNull(对话框(Sub() 引发(editor.ButtonAddCategory, "OnClick", EventArgs.Empty), 新类别("Verdura Ed20")))
            Assert.Contains(editor.JalvitiaDataSet.Categories, Function(r) r.CategoryName = "Verdura Ed20")

            ' EAN13 / PLU: the first code no product uses (1 and 2 are taken) becomes the barcode.
            editor.ProductNameTextBox.Text = "Pera"
            Dim code As String = Nothing
            Assert.NotNull(对话框(Of FormProductFruta)(Sub() editor.ToolStripButtonEAN13.PerformClick(),
                                                     Sub(f)
                                                         code = f.LinkLabel1.Text
                                                         f.OK_Button.PerformClick()
                                                     End Sub))
            Assert.Equal("3", code)
            Assert.Equal("3", editor.BarCodeTextBox.Text)

            ' 多条码助手: the remark edited in the dialog comes back on OK.
            editor.RemarkRichTextBox.Text = "8400000000011"
            Dim remark As String = Nothing
            Assert.NotNull(对话框(Of DialogMultiBarcodes)(Sub() 引发(editor.Label多条码助手, "OnClick", EventArgs.Empty),
                                                       Sub(f)
                                                           remark = f.RemarkRichTextBox.Text
                                                           f.RemarkRichTextBox.Text = "8400000000011" & vbLf & "8400000000035"
                                                           f.OK_Button.PerformClick()
                                                       End Sub))
            Assert.Equal("8400000000011", remark)
            Assert.Equal("8400000000011" & vbLf & "8400000000035", editor.RemarkRichTextBox.Text)

            ' 扫描: the code read from a picture of it lands in the barcode.
            翻到(editor.ButtonScan)
            editor.ButtonScan.PerformClick()
            Dim qr = 已打开(Of FormQRReader)()
            Dim picture = Path.Combine(Path.GetTempPath(), "callers027p-" & Guid.NewGuid().ToString("N") & ".png")
            Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.QR_CODE, .Options = New ZXing.Common.EncodingOptions With {.Width = 200, .Height = 200}}
            writer.Write("8400000000042").Save(picture, Drawing.Imaging.ImageFormat.Png)
            Assert.Equal("8400000000042", qr.读取(picture))
            Assert.Equal("8400000000042", editor.BarCodeTextBox.Text)
            qr.Close()
            File.Delete(picture)
            editor.注销事件和控件()
        End Using
    End Sub
    <Fact>
    Public Sub The_older_product_editor_opens_the_supplier_category_and_code_helpers()
        Using editor As New FormProductDetails
            editor.Edit_Usercode = "2"
            无对话框(Sub()
                       editor.Show()
                       Application.DoEvents()
                   End Sub)

            ' 添加供应商 / 添加类别 (on its 高级 page): what was added is in its lists.
            Assert.NotNull(对话框(Sub() 引发(editor.ButtonAddSuoolier, "OnClick", EventArgs.Empty), 新供应商("Frutas PD SL")))
            Assert.Contains(editor.JalvitiaDataSet.Suppliers, Function(r) r.CompanyName = "Frutas PD SL")
            Assert.NotNull(对话框(Sub() 引发(editor.ButtonAddCategory, "OnClick", EventArgs.Empty), 新类别("Verdura PD")))
            Assert.Contains(editor.JalvitiaDataSet.Categories, Function(r) r.CategoryName = "Verdura PD")

            ' EAN13 / PLU: the first free code becomes the barcode.
            editor.ProductNameTextBox.Text = "Kiwi"
            Assert.NotNull(对话框(Of FormProductFruta)(Sub() editor.ToolStripButtonEAN13.PerformClick(), Sub(f) f.OK_Button.PerformClick()))
            Assert.Equal("3", editor.BarCodeTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_purchase_opens_the_supplier_editor_its_settings_and_the_last_labels()
        Using f As New FormPurchase
            无对话框(Sub() f.Show())
            ' 供应商: a supplier added from the purchase is stored.
            Assert.NotNull(对话框(Sub() f.ToolStripButtonClient.PerformClick(), 新供应商("Proveedor Compra SL")))
            Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Suppliers WHERE CompanyName = N'Proveedor Compra SL'", True))

            ' 设置: the pricing settings of the purchase import.
            无对话框(Sub() f.设置ToolStripMenuItem.PerformClick())
            已打开(Of FormProductConfig)().Close()

            ' 打印上次条码: the labels the last print queued (table BarCode) are listed again.
            For i = 1 To 3
                MsSQL.SQL_quiry1("INSERT INTO BarCode (UserCode, BarCode, Name, Price) VALUES (N'840000000012', N'840000000012', N'Limón', 1.2)")
            Next
            无对话框(Sub() f.打印上次条码ToolStripMenuItem.PerformClick())
            Dim again = 已打开(Of FormBarcodePrint2012)()
            Assert.Equal(3, again.DataGridView1.Rows.Count)
            again.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_direct_entry_opens_the_supplier_category_and_import_screens()
        Dim f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormPurchaseDirect20)()
        无对话框(Sub() f.Show())
        Assert.NotNull(对话框(Sub() 引发(f.ButtonAddSuoolier, "OnClick", EventArgs.Empty), 新供应商("Frutas Directo SL")))
        Assert.Contains(f.JalvitiaDataSet.Suppliers, Function(r) r.CompanyName = "Frutas Directo SL")
        Assert.NotNull(对话框(Sub() 引发(f.ButtonAddCategory, "OnClick", EventArgs.Empty), 新类别("Verdura Directo")))
        Assert.Contains(f.JalvitiaDataSet.Categories, Function(r) r.CategoryName = "Verdura Directo")

        ' After an add with 类别 checked, the category list opens (the list here is empty: it says so).
        f.CheckBoxR1.Checked = True
        无对话框(Sub() f.Button执行添加.PerformButtonClick(), "目前列表为空")
        已打开(Of FormCategories)().Close()

        无对话框(Sub() f.供应商信息导入ToolStripMenuItem.PerformClick())
        已打开(Of FormImportSupplie)().Close()
        无对话框(Sub() f.客户信息导入ToolStripMenuItem.PerformClick())
        已打开(Of FormImpCustomer)().Close()
        ' 导入客户 hands over to the customer import and closes the entry.
        无对话框(Sub() 引发(f.Button5, "OnClick", EventArgs.Empty))
        已打开(Of FormImportCustomer)().Close()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub The_app_sync_screens_open_the_categories_the_FTP_settings_and_the_product_export()
        Dim s = Global.My.MySettings.Default
        Dim ftp = s.DianHuoFTP
        For Each screen As Form In {New FormSyncApp(), New FormProductPhotoImp()}
            Using screen
                无对话框(Sub() screen.Show())
                Dim link9 = CType(screen.Controls.Find("LinkLabel9", True)(0), LinkLabel)
                无对话框(Sub() 点击链接(link9))
                已打开(Of FormCategories)().Close()

                s.DianHuoFTP = "127.0.0.1/fotos"
                无对话框(Sub() CType(screen.GetType().GetField("_FTP设置ToolStripMenuItem", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(screen), ToolStripMenuItem).PerformClick())
                Dim cfg = 已打开(Of FormFTPconfig)()
                Assert.Equal("127.0.0.1/fotos", cfg.TextBoxFTP.Text)
                cfg.TextBoxFTP.Text = "127.0.0.1/fotos2"
                cfg.ButtonSave.PerformClick()
                Assert.Equal("127.0.0.1/fotos2", s.DianHuoFTP)

                无对话框(Sub() CType(screen.GetType().GetField("_ToolStripButton1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(screen), ToolStripButton).PerformClick())
                Dim export = 已打开(Of FormProductExport)()
                Assert.Contains(export.DataGridView1.Rows.Cast(Of DataGridViewRow), Function(r) "Pera".Equals(r.Cells("ProductName").Value))
                export.Close()
            End Using
        Next
        s.DianHuoFTP = ftp
    End Sub

    <Fact>
    Public Sub The_photo_import_sets_a_supplier_of_the_app_home_page_picked_in_FormSelectSupplier()
        ' The home page's rows, each with its picture (as the app shows them in the grid).
        Dim jpg As Byte()
        Using bmp As New Drawing.Bitmap(4, 4), ms As New MemoryStream
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
            jpg = ms.ToArray()
        End Using
        Using con As New SqlConnection(_cs)
            con.Open()
            For i = 1 To 26
                Dim cmd As New SqlCommand("INSERT INTO home (Name, Picture) VALUES (@n, @p)", con)
                cmd.Parameters.AddWithValue("@n", "h" & i)
                cmd.Parameters.Add("@p", SqlDbType.Image).Value = jpg
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim home = MsSQL.SQL_quiry1("SELECT MAX(ID) FROM home", True)
        Dim sid = MsSQL.SQL_quiry1("SELECT SupplierID FROM Suppliers WHERE CompanyName = N'Huerta SL'", True)
        Using f As New FormProductPhotoImp
            无对话框(Sub() f.Show())
            无对话框(Sub()
                       点击链接(f.LinkLabel3)
                       翻到(f.DataGridView1)
                   End Sub)
            Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) Convert.ToString(r.Cells("ColumnID").Value) = home)
            f.DataGridView1.CurrentCell = row.Cells(0)
            Assert.NotNull(对话框(Of FormSelectSupplier)(Sub() 引发(f.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(5, row.Index)),
                                                      Sub(d)
                                                          d.SupplierIDComboBox.SelectedValue = CInt(sid)
                                                          d.OK_Button.PerformClick()
                                                      End Sub))
        End Using
        Assert.Equal(sid, MsSQL.SQL_quiry1("SELECT ProductID FROM home WHERE ID = " & home, True))
    End Sub

    <Fact>
    Public Sub The_promotions_open_the_categories_and_the_sync_opens_its_older_screen()
        Using f As New FormPromotionManagement
            无对话框(Sub() f.Show())
            无对话框(Sub() f.商品类别折扣组设置ToolStripMenuItem.PerformClick())
            已打开(Of FormCategories)().Close()
        End Using
        Dim sync As New FormOrderPIC2010_SyncMod2
        无对话框(Sub() sync.Show())
        无对话框(Sub() 点击链接(sync.LinkLabel1))
        Dim older = 已打开(Of FormOrderPIC2010_Sync)()
        Assert.Contains(older.JalvitiaDataSet.Suppliers, Function(r) r.CompanyName = "Huerta SL")
        older.Close()
        Assert.True(sync.IsDisposed OrElse Not sync.Visible)
    End Sub

    <Fact>
    Public Sub The_remote_stock_looks_up_the_database_given_in_FormRemoteConStrAgente()
        Using con As New SqlConnection(_server.ConnectionString("callers027r"))
            con.Open()
            Call New SqlCommand("CREATE TABLE Products (ProductID int, UserCode nvarchar(50), BarCode nvarchar(50), ProductName nvarchar(100), UnitPrice money, UnitsInStock float); " &
                                "INSERT INTO Products VALUES (1, N'R1', N'8400000000301', N'Mango remoto', 4, 9)", con).ExecuteNonQuery()
        End Using
        Using f As New FormRemoteStock
            无对话框(Sub() f.Show())
            Dim msg As String = Nothing
            Assert.NotNull(对话框(Of FormRemoteConStrAgente)(Sub() f.ButtonCon.PerformClick(),
                                                          Sub(d)
                                                              d.TextBoxServer.Text = "127.0.0.1," & _server.Port
                                                              d.TextBoxDB.Text = "callers027r"
                                                              d.TextBoxUser.Text = "sa"
                                                              d.TextBoxPW.Text = ""
                                                              d.ButtonTest.PerformClick()
                                                              msg = d.LabelMsg.Text
                                                              d.OK_Button.PerformClick()
                                                          End Sub))
            Assert.Equal("OK", msg)
            f.TextBoxFind.Text = "remoto"
            f.ButtonFind.PerformClick()
            Assert.Equal("Mango remoto", f.DataGridView1.Rows(0).Cells("ProductName").Value)
        End Using
    End Sub
End Class
