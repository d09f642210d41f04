Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's product pictures, supplier payments and categories opened from the main menu, on the
' program's schema (Data/jalvitia.sql) in the SQL Server stand-in, after the program's start.
Public Class ProductsMoreTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("productsmore027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            ' The supplier and the purchases as the program makes them (FormRecordEdit, FormPurchase): no Prepaid, no Paid.
            For Each stmt In {"INSERT INTO Suppliers (CompanyName) VALUES (N'Frutas SL')",
                              "INSERT INTO Products (UserCode, ProductName, SupplierID) VALUES (N'H1', N'Higo', 1)",
                              "INSERT INTO Products (UserCode, BarCode, ProductName) VALUES (N'A101', N'8400000000101', N'ACEITE OLIVA 1L')",
                              "INSERT INTO Purchase (OrderDate, SupplierID, SubTotal, Remark) VALUES (GETDATE(), 1, 10, N'')",
                              "INSERT INTO Purchase (OrderDate, SupplierID, SubTotal, Remark) VALUES (GETDATE(), 1, 3, N'')",
                              "INSERT INTO [Purchase Details] (OrderID, ProductID, UserCode, ProductName, UnitPrice, Quantity) VALUES (1, 1, N'H1', N'Higo', 1, 10), (2, 1, N'H1', N'Higo', 1, 2), (2, 1, N'H2', N'Higo seco', 1, 1)"}
                MsSQL.SQL_quiry1(stmt)
            Next
        End If
        ' The program's store (FreeSql) on the same database, upgraded as the start does it.
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "productsmore027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>Runs 做 while a timer types 答 into each modal window's box (InputBox) and presses its
    ''' OK, or closes it (MsgBox). Gives the titles of the modals seen.</summary>
    Friend Shared Function 模态(做 As Action, 答 As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not seen.Contains(x.Text & x.GetHashCode())).ToList()
                                   seen.Add(f.Text & f.GetHashCode())
                                   Dim box = f
                                   box.BeginInvoke(New MethodInvoker(Sub()
                                                                         Dim all = 控件(box)
                                                                         Dim tb = all.OfType(Of TextBox)().FirstOrDefault()
                                                                         Dim ok = all.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                                                                         If tb IsNot Nothing AndAlso ok IsNot Nothing Then tb.Text = 答 : ok.PerformClick() Else box.Close()
                                                                     End Sub))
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

    Private Shared Function 控件(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(控件(x))
        Next
        Return l
    End Function

    Private Shared Function 已打开(Of T As Form)() As T
        Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault()
        Assert.True(f IsNot Nothing AndAlso f.Visible, GetType(T).Name & " is not open")
        Return f
    End Function

    Friend Shared Sub 等(条件 As Func(Of Boolean))
        Dim until = Now.AddSeconds(10)
        Do Until 条件() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub The_picture_item_asks_for_the_product_code_and_shows_that_product()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        模态(Sub() menu.TSMenuItem_MM_Stock_查询商品图片.PerformClick(), "H1")
        Dim f = 已打开(Of FormProductImage)()
        Assert.Equal("Higo", f.JalvitiaDataSet.Products.Single().ProductName)
        f.Close()
    End Sub

    ' A product with no Image (and QuantityPerUnit 1, Discount 0, as the program stores it) shows its barcode, and
    ' the photo lookup finds the picture named by it.
    <Fact>
    Public Sub The_picture_item_shows_the_barcode_of_a_product_with_no_image_and_finds_its_picture_by_it()
        Dim carpeta = Path.Combine(Path.GetTempPath(), "photo027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Using bmp As New Bitmap(4, 4)
            bmp.Save(Path.Combine(carpeta, "8400000000101.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Dim settings = Global.My.MySettings.Default
        Dim antes = (settings.ProductNoInportImage, settings.ProductsPicPath)
        settings.ProductNoInportImage = True
        settings.ProductsPicPath = carpeta
        Try
            模态(Sub() Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Stock_查询商品图片.PerformClick(), "A101")
            Dim f = 已打开(Of FormProductImage)()
            Assert.Equal("8400000000101", f.LabelBarCode.Text)
            Assert.EndsWith("8400000000101.jpg", CStr(f.btn定位.Tag))
        Finally
            Application.OpenForms.OfType(Of FormProductImage)().ToList().ForEach(Sub(x) x.Close())
            settings.ProductNoInportImage = antes.Item1
            settings.ProductsPicPath = antes.Item2
        End Try
    End Sub

    ' The purchase's amounts and supplier show (a purchase with nothing paid yet), and 4 paid of its 10 is stored.
    <Fact>
    Public Sub The_supplier_payment_asks_for_the_purchase_and_stores_the_payment()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        模态(Sub() menu.TSMenuItem_MM_Finacial_往来货款管理.PerformClick(), "1")
        Dim f = 已打开(Of FormPurchaseSupllierPay)()
        Assert.Equal("1", f.CompanyNameTextBox.Text)
        Assert.Equal(10D, f.NumPayNow.Value)
        f.NumPayNow.Value = 4
        模态(Sub() f.Button1.PerformClick(), "")
        Assert.Equal("4", MsSQL.SQL_quiry1("SELECT CAST(Paid AS int) FROM Purchase WHERE OrderID = 1", True))
        Assert.Equal("4", MsSQL.SQL_quiry1("SELECT CAST(Prepaid AS int) FROM Suppliers WHERE SupplierID = 1", True))
    End Sub

    ' 进货记录 lists the purchases and shows the lines of the purchase clicked.
    <Fact>
    Public Sub The_purchase_records_list_the_purchases_and_show_the_lines_of_the_one_clicked()
        ' As the menu item opens it (its Tag): a new window.
        Dim f As New FormPucharseAdmin
        f.Show()
        Assert.Equal(f.JalvitiaDataSet.Purchase.Count, f.PurchaseDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        For Each x In {(1, {"Higo", "Higo seco"}), (0, {"Higo"})}
            GridTypingTests.点击(f.PurchaseDataGridView, "DataGridViewTextBoxColumn1", x.Item1)
            Assert.Equal(x.Item2, f.Purchase_DetailsDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("DataGridViewTextBoxColumn40").Value))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Enter_in_the_empty_category_grid_ends_nothing_and_Insert_adds_a_row()
        Dim f = Global.My.MyProject.Forms.FormCategories
        f.Show()
        等(Function() f.dgv类别.DataSource IsNot Nothing)
        Dim key = GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.True(key.Invoke(f, {New Message(), Keys.Enter}))
        ' Insert adds the row (the grid's own key), its columns still shown.
        GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.dgv类别, {New KeyEventArgs(Keys.Insert)})
        Assert.Equal(1, f.dgv类别.Rows.Count)
        Assert.True(f.dgv类别.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "CategoryName").Visible)
        f.Close()
    End Sub
End Class
