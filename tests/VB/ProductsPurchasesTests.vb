Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' Products and purchases as a user runs them, each screen opened as its caller opens it, on the
' program's schema in the SQL Server stand-in, after the program's start (App.Main).
Public Class ProductsPurchasesTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String
    ''' <summary>The boxes that showed, with their text.</summary>
    Private ReadOnly _框 As New List(Of String)
    Private Shared ReadOnly _异常 As New List(Of String)

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("products027r")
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
                Call New SqlCommand("INSERT INTO Categories (CategoryName) VALUES (N'Fruta'); INSERT INTO Suppliers (CompanyName) VALUES (N'Huerta SL')", con).ExecuteNonQuery()
            End Using
        End If
        Assert.True(FormLogin.登录("admin", ""))
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "products027r"
        state.connectionString = _cs
        ' The start upgrades the shop's database (the product editor stores the columns it adds).
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, _cs)
    End Sub

    ''' <summary>
    ''' Does 做 and, while it runs, hands the first T that shows to 答 (after its Load); every other
    ''' modal box is closed and its text noted in _框; all are closed after 30 s. Fails on an
    ''' exception that reached the program's handler.
    ''' </summary>
    Private Function 对话框(Of T As Form)(做 As Action, Optional 答 As Action(Of T) = Nothing) As T
        Dim shown As T = Nothing
        Dim timer As New Timer With {.Interval = 100}
        Dim ticks = 0
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   If ticks > 300 Then Application.OpenForms.Cast(Of Form)().ToList().ForEach(Sub(x) x.Close())
                                   For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso TypeOf x IsNot T).ToList()
                                       _框.Add(Convert.ToString(other.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(other)))
                                       other.Close()
                                   Next
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible OrElse shown IsNot Nothing Then Return
                                   shown = f
                                   f.BeginInvoke(Sub() 答?.Invoke(f))
                               End Sub
        timer.Start()
        Try
            _异常.Clear()
            做()
        Finally
            timer.Dispose()
        End Try
        Assert.True(_异常.Count = 0, String.Join(vbLf, _异常))
        Return shown
    End Function

    Private Shared Function 查(sql As String) As String
        Return MsSQL.SQL_quiry1(sql, True)
    End Function

    ''' <summary>Brings a control's tab pages to the front, as the user does before clicking it.</summary>
    Private Shared Sub 翻到(c As Control)
        Do While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        Application.DoEvents()
    End Sub

    '''<summary>Raises a control's event as the user's click would (On… of its class).</summary>
    Private Shared Sub 引发(target As Object, method As String, args As EventArgs)
        Dim m As MethodInfo = Nothing
        Dim t = target.GetType()
        Do While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        Loop
        m.Invoke(target, {args})
    End Sub

    <Fact>
    Public Sub The_product_editor_creates_and_edits_a_product_with_its_barcodes_and_picture()
        ' New: as the purchase does for a code no product has (商品编辑 … 新建).
        Assert.NotNull(对话框(Of FormProductEditor20)(Sub() ModuleMain.商品编辑("R1", "", "", True),
            Sub(f)
                翻到(f.DtoExipDateDateTimePicker)
                翻到(f.UserCodeTextBox)
                f.UserCodeTextBox.Text = "R1"
                f.ProductNameTextBox.Text = "Mango"
                f.UnitPriceTextBox.Text = "2.5"
                f.RemarkRichTextBox.Text = "8400000000011" & vbLf & "8400000000028"
                引发(f.ButtonOK, "OnClick", EventArgs.Empty)
            End Sub))
        Assert.Equal("MANGO", 查("SELECT ProductName FROM Products WHERE UserCode = N'R1'"))
        Assert.Equal("R1", 查("SELECT BarCode FROM Products WHERE UserCode = N'R1'"))
        Assert.Empty(_框)

        ' Edit: the product of that code, loaded and stored again.
        对话框(Of FormProductEditor20)(Sub() ModuleMain.商品编辑("R1", Nothing, Nothing, False),
            Sub(f)
                Assert.Equal("MANGO", f.ProductNameTextBox.Text)
                f.ProductNameTextBox.Text = "Mango Kent"
                引发(f.ButtonOK, "OnClick", EventArgs.Empty)
            End Sub)
        Assert.Equal("MANGO KENT", 查("SELECT ProductName FROM Products WHERE UserCode = N'R1'"))

        ' A second new product with the same code: the store refuses it and the editor says so.
        对话框(Of FormProductEditor20)(Sub() ModuleMain.商品编辑("R1", "", "", True),
            Sub(f)
                f.UserCodeTextBox.Text = "R1"
                f.ProductNameTextBox.Text = "Otro"
                引发(f.ButtonOK, "OnClick", EventArgs.Empty)
                f.Close()
            End Sub)
        Assert.Equal("1", 查("SELECT COUNT(*) FROM Products WHERE BarCode = N'R1'"))
        Assert.StartsWith("添加商品错误", Assert.Single(_框))
    End Sub

    <Fact>
    Public Sub The_direct_entry_pastes_three_lines_and_stores_them_with_a_purchase_of_the_rows_supplier()
        Dim f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormPurchaseDirect20)()
        对话框(Of FormPurchaseDirect20)(Sub() f.Show())
        ' Code, barcode, name, buy and sale price, units, units, quantity, … supplier (16th): lines
        ' ending in LF, as an X11 clipboard gives them.
        Dim 行 = Function(code As String, q As Integer) String.Join(vbTab, {code, "84" & code, "Art " & code, "2", "3", "1", "1", q.ToString(), "", "", "", "", "", "0.1", "", "Sur SL"})
        My.Computer.Clipboard.SetText(行("D1", 4) & vbLf & 行("D2", 5) & vbLf & 行("D3", 6) & vbLf)
        对话框(Of FormPurchaseDirect20)(Sub()
                                          f.Button粘贴.PerformClick()
                                          Dim t = Now
                                          Do While Now < t.AddSeconds(20) AndAlso Not "D3".Equals(f.dgv录入.Rows(2).Cells(0).Value)
                                              Application.DoEvents()
                                          Loop
                                          f.Button执行添加.PerformButtonClick()
                                          Do While Now < t.AddSeconds(20) AndAlso 查("SELECT COUNT(*) FROM Purchase") = "0"
                                              Application.DoEvents()
                                          Loop
                                      End Sub)
        Assert.Equal("3", 查("SELECT COUNT(*) FROM Products WHERE UserCode LIKE N'D_'"))
        Dim sid = 查("SELECT SupplierID FROM Suppliers WHERE CompanyName = N'Sur SL'")
        Assert.Equal(sid, 查("SELECT SupplierID FROM Purchase"))
        Assert.Equal(30D, CDec(查("SELECT SubTotal FROM Purchase")))
        Assert.Equal(6D, CDec(查("SELECT UnitsInStock FROM Products WHERE UserCode = N'D3'")))
        f.Close()
    End Sub

    <Fact>
    Public Sub The_category_list_of_the_direct_entry_lists_the_categories_and_reloads()
        Dim f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormPurchaseDirect20)()
        对话框(Of FormPurchaseDirect20)(Sub() f.Show())
        Dim names As String = Nothing
        Assert.NotNull(对话框(Of FormCategories)(Sub() 引发(f.ButtonAddCategory, "OnClick", EventArgs.Empty),
            Sub(c)
                c.ButtonReload.PerformClick()
                names = String.Join(",", c.dgv类别.Rows.Cast(Of DataGridViewRow).Select(Function(r) TryCast(r.DataBoundItem, DORVOLIO.Models.Dto.CategoriesDto3)?.CategoryName))
                c.Close()
            End Sub))
        Assert.StartsWith("Fruta", names)
        f.Close()
    End Sub
End Class
