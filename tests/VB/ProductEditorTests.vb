Imports System.Data.SqlClient
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' The product editor (FormProductEditor20) as Stock > 商品列表 > 新添 and ToolStripButtonEdit open it, and its
' 商品附加资料, on the program's schema in the SQL Server stand-in (no supplier yet), after the program's start (App.Main).
Public Class ProductEditorTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("producteditor027")
        ModuleMain.ConPublic = New SqlConnection(cs)
        MsSQL.ConnectionString = cs
        Global.My.MySettings.Default.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            server.LoadSchema("producteditor027")
        End If
        Assert.True(FormLogin.登录("admin", ""))
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "producteditor027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs)
        ' Products as the program stores them (QuantityPerUnit 1, Discount 0).
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Products WHERE UserCode = N'A101'", True) = "0" Then
            MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, PricePurchase, QuantityPerUnit, Discount) VALUES " &
                             "(N'A101', N'8400000000101', N'ACEITE OLIVA 1L', 5.95, 3.5, 1, 0), (N'A102', N'8400000000102', N'PAN MOLDE', 2.1, 1.2, 1, 0), " &
                             "(N'A103', N'8400000000103', N'DETERGENTE 2L', 4.75, 2.8, 1, 0)")
        End If
    End Sub

    ''' <summary>The whole row of the product as text.</summary>
    Private Shared Function 商品行(id As String) As String
        Dim row As New DataTable
        Using da As New SqlDataAdapter("SELECT * FROM Products WHERE ProductID = " & id, ModuleMain.ConPublic.ConnectionString)
            da.Fill(row)
        End Using
        Return String.Join("|", row.Rows(0).ItemArray)
    End Function

    ''' <summary>
    ''' Stock > 商品列表 > the product's row > ToolStripButtonEdit; 做 runs on the editor once it shows, 对话框 on each
    ''' other modal dialog it opens. False when the editor stayed open (it is then disposed, the dialogs over it cancelled).
    ''' </summary>
    Private Shared Function 编辑(code As String, 做 As Action(Of FormProductEditor20), Optional 对话框 As Action(Of Form) = Nothing) As Boolean
        Dim list = Global.My.MyProject.Forms.FormProduct
        list.Show()
        list.TextBoxFind.Text = code
        list.ButtonFind.PerformClick()
        Dim handled As New List(Of Form)
        Dim ticks = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ticks += 1
                                       For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).Reverse().ToList()
                                           If ticks > 200 AndAlso TypeOf f Is FormProductEditor20 Then
                                               f.Dispose()
                                           ElseIf ticks > 200 Then
                                               f.DialogResult = DialogResult.Cancel
                                           ElseIf Not handled.Contains(f) Then
                                               handled.Add(f)
                                               If TypeOf f Is FormProductEditor20 Then
                                                   f.BeginInvoke(Sub() 做(CType(f, FormProductEditor20)))
                                               ElseIf 对话框 IsNot Nothing Then
                                                   f.BeginInvoke(Sub() 对话框(f))
                                               End If
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            list.ToolStripButtonEdit.PerformClick()
        End Using
        list.Close()
        Return ticks <= 200
    End Function

    ' A tab whose spinners are bound to the product's double? width, length, height and weight locked the editor.
    <Fact>
    Public Sub The_weight_typed_on_the_third_tab_is_stored_by_OK_and_an_editor_that_showed_that_tab_closes_with_X()
        Assert.True(编辑("A101", Sub(f)
                                     f.TabControlP.SelectedTab = f.TabPage3
                                     f.NumericUpDownWeight.Focus()
                                     f.NumericUpDownWeight.Text = "1.25"
                                     f.ButtonOK.Focus()
                                     f.ButtonOK.PerformClick()
                                 End Sub), "A101's editor stayed open")
        Assert.Equal("1.25", MsSQL.SQL_quiry1("SELECT CAST(weight AS nvarchar) FROM Products WHERE UserCode = N'A101'", True))
        Dim id = MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'A103'", True)
        Dim before = 商品行(id)
        Assert.True(编辑("A103", Sub(f)
                                     f.TabControlP.SelectedTab = f.TabPage3
                                     f.NumericUpDown9.Focus()
                                     f.Close()
                                 End Sub), "A103's editor stayed open")
        Assert.Equal(before, 商品行(id))
    End Sub

    ' On a decimal-comma system a tier price was stored in fjson2 as 2,5, which is no JSON.
    <Fact>
    Public Sub A_tier_price_typed_with_a_decimal_comma_is_stored_as_a_JSON_number()
        Dim antes = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            Assert.True(编辑("A103", Sub(f)
                                         f.UnitPriceTextBox2.Focus()
                                         f.UnitPriceTextBox2.Text = "2,5"
                                         f.ButtonOK.Focus()
                                         f.ButtonOK.PerformClick()
                                     End Sub), "A103's editor stayed open")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = antes
        End Try
        Dim fjson2 = Newtonsoft.Json.Linq.JObject.Parse(MsSQL.SQL_quiry1("SELECT fjson2 FROM Products WHERE UserCode = N'A103'", True))
        Assert.Equal(2.5D, CDec(fjson2("DiscountRatioPrice2")))
    End Sub

    ' 商品附加资料 showed every bound box empty and wrote the empty code back.
    <Fact>
    Public Sub The_more_details_show_the_product_store_its_length_with_its_code_and_cancel_changes_nothing()
        Dim id = MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'A102'", True)
        Dim shown = ""
        Dim atOpen = ""
        Assert.True(编辑("A102", Sub(f)
                                     f.ButtonMore.PerformClick()
                                     f.ButtonMore.PerformClick()
                                     f.ButtonCancel.PerformClick()
                                 End Sub,
                         Sub(d)
                             Dim more = TryCast(d, FormProductDetailsMore)
                             If more Is Nothing Then d.DialogResult = DialogResult.OK : Return
                             more.NumericUpDown9.Focus()
                             If shown = "" Then
                                 shown = more.UserCodeTextBox.Text & "|" & more.BarCodeTextBox.Text & "|" & more.ProductNameTextBox.Text
                                 more.NumericUpDown9.Text = "2.5"
                                 more.ButtonOK.Focus()
                                 more.ButtonOK.PerformClick()
                             Else
                                 atOpen = 商品行(id)
                                 more.NumericUpDown9.Text = "9"
                                 more.ButtonCancel.Focus()
                                 more.ButtonCancel.PerformClick()
                             End If
                         End Sub), "A102's editor stayed open")
        Assert.Equal("A102|8400000000102|PAN MOLDE", shown)
        Assert.Equal("2.5|A102|8400000000102|PAN MOLDE", MsSQL.SQL_quiry1("SELECT CAST(length AS nvarchar) + N'|' + UserCode + N'|' + BarCode + N'|' + ProductName FROM Products WHERE ProductID = " & id, True))
        Assert.Equal(atOpen, 商品行(id))
    End Sub

    ''' <summary>
    ''' Code, name and prices typed, the 高级 tab (its empty supplier list) entered, a second barcode given (多条码), a category made
    ''' (类别编辑) and picked, OK: the product is stored with them and the editor closes.
    ''' </summary>
    <Fact>
    Public Sub A_product_made_in_the_editor_is_stored_and_the_editor_closes()
        Dim list = Global.My.MyProject.Forms.FormProduct
        list.Show()
        Dim editor As FormProductEditor20 = Nothing
        Dim timer As New Timer With {.Interval = 100}
        Dim ticks = 0
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso TypeOf x IsNot FormProductEditor20)
                                   If TypeOf dialog Is DialogMultiBarcodes Then
                                       CType(dialog, DialogMultiBarcodes).RemarkRichTextBox.Text = "8400000000999"
                                       CType(dialog, DialogMultiBarcodes).OK_Button.PerformClick()
                                   ElseIf TypeOf dialog Is FormCategories Then
                                       ' The user's category, as its grid stores it.
                                       MsSQL.SQL_quiry1("INSERT INTO Categories (CategoryName) VALUES (N'Limpieza')", False)
                                       dialog.Close()
                                   ElseIf ticks > 200 AndAlso editor IsNot Nothing Then
                                       editor.Dispose()
                                   End If
                                   Dim f = Application.OpenForms.OfType(Of FormProductEditor20)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible OrElse editor IsNot Nothing Then Return
                                   editor = f
                                   f.BeginInvoke(Sub()
                                                     For Each box In {f.UserCodeTextBox, f.ProductNameTextBox, f.PricePurchaseTextBox, f.UnitPriceTextBox}
                                                         box.Focus()
                                                         box.Text = {"C100", "Lejia", "1.2", "2.5"}(Array.IndexOf({f.UserCodeTextBox, f.ProductNameTextBox, f.PricePurchaseTextBox, f.UnitPriceTextBox}, box))
                                                     Next
                                                     f.TabControlP.SelectedTab = f.TabPageAdvance
                                                     f.SupplierIDComboBox.Focus()
                                                     f.ButtonAddCategory.PerformClick()
                                                     f.CategoryIDComboBox.Focus()
                                                     f.CategoryIDComboBox.SelectedIndex = 0
                                                     f.GetType().GetMethod("Label28_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Label多条码助手, EventArgs.Empty})
                                                     f.ButtonOK.Focus()
                                                     f.ButtonOK.PerformClick()
                                                 End Sub)
                               End Sub
        timer.Start()
        list.新添ToolStripMenuItem.PerformClick()
        timer.Dispose()
        Assert.True(ticks < 200, "the editor stayed open")
        Assert.Equal("LEJIA|1.2|2.5|Limpieza", MsSQL.SQL_quiry1("SELECT p.ProductName + '|' + CAST(CAST(p.PricePurchase AS float) AS nvarchar) + '|' + CAST(CAST(p.UnitPrice AS float) AS nvarchar) + '|' + c.CategoryName FROM Products p JOIN Categories c ON c.CategoryID = p.CategoryID WHERE p.UserCode = N'C100'", True))
        Assert.Equal("8400000000999", MsSQL.SQL_quiry1("SELECT Remark FROM Products WHERE UserCode = N'C100'", True))
        list.Close()
    End Sub

    ' A picture stored with the database out of reach showed its new hash as if it was saved.
    <Fact>
    Public Sub A_picture_that_cannot_be_stored_leaves_the_editor_showing_the_hash_it_had()
        Dim photo = IO.Path.Combine(IO.Path.GetTempPath(), "A102-" & Guid.NewGuid().ToString("N") & ".jpg")
        Using bmp As New Bitmap(4, 4)
            bmp.Save(photo, Imaging.ImageFormat.Jpeg)
        End Using
        Dim shown = "", after = ""
        Dim con = ModuleMain.ConPublic
        Assert.True(编辑("A102", Sub(f)
                                     shown = f.LabelTimeStampPicture.Text
                                     ModuleMain.ConPublic = New SqlConnection("Data Source=127.0.0.1,1;Initial Catalog=x;User ID=sa;Password=;Connect Timeout=2")
                                     Try
                                         f.saveDB(photo, "A102")
                                     Finally
                                         ModuleMain.ConPublic = con
                                     End Try
                                     after = f.LabelTimeStampPicture.Text
                                     f.Close()
                                 End Sub), "A102's editor stayed open")
        Assert.Equal(shown, after)
    End Sub
End Class
