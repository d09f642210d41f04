Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' [L]: the forms written for 027 that the product, purchase and sync screens open, each opened by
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
                                    "ALTER TABLE Config ADD Authority4 bit NULL; ALTER TABLE Config ADD Permissions nvarchar(max) NULL; ALTER TABLE Config ADD Color nvarchar(128) NULL", con).ExecuteNonQuery()
                ' (The three columns of Config that the program's upgrade (Connector_Ver) adds and its user store reads.)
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
    ''' (unless its text starts with 已知, a box the caller is known to show here).
    ''' Returns the T that showed (Nothing when none did).
    ''' </summary>
    Private Function 对话框(Of T As Form)(做 As Action, Optional 答 As Action(Of T) = Nothing, Optional 已知 As String = Nothing) As T
        Dim shown As T = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso TypeOf x IsNot T).ToList()
                                       Dim text = Convert.ToString(other.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(other))
                                       If 已知 Is Nothing OrElse Not text.StartsWith(已知) Then _其他.Add(other.GetType().Name & ": " & other.Text & " " & text)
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
End Class
