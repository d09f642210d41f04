Imports System.Drawing
Imports System.IO
Imports DORVOLIO.vb
Imports tienda_Sql

' 027 products: the product editor's save (FormProductDetails) and the photo import's pictures into
' the products (ModuleMain.saveDB), on the program's schema.
Public Class ProductsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString("products027"))
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub A_product_edited_on_the_editor_is_saved()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax) VALUES (N'ED1', N'8400000000011', N'Vaso', 2, 0.21)")
        Dim id = CInt(MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'ED1'", True))
        Using editor As New FormProductDetails
            ' As 商品编辑 opens it: the product named by its code.
            editor.Edit_Usercode = "ED1"
            editor.Show()
            ' The name typed in, as the box hands it to the row when it is left.
            editor.ProductNameTextBox.Text = "Vaso grande"
            editor.ProductNameTextBox.DataBindings("Text").WriteValue()
            editor.Save()
            Assert.True(editor.saveok)
        End Using
        Assert.Equal("Vaso grande", MsSQL.SQL_quiry1("SELECT ProductName FROM Products WHERE ProductID = " & id, True))
    End Sub

    <Fact>
    Public Sub A_seven_digit_code_typed_on_the_editor_gets_its_EAN8_check_digit()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName) VALUES (N'ED8', N'Cuenco')")
        Dim s = Global.My.MySettings.Default
        Dim before = s.EAN13
        s.EAN13 = True
        Try
            Using editor As New FormProductDetails With {.Edit_Usercode = "ED8"}
                editor.Show()
                ' The code typed, then Enter: 9638507 takes the check digit 4 (3×(9+3+5+7) + 6+8+0 = 86).
                editor.UserCodeTextBox.Text = "9638507"
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(editor.UserCodeTextBox, {New KeyEventArgs(Keys.Enter)})
                Assert.Equal("96385074", editor.UserCodeTextBox.Text)
            End Using
        Finally
            s.EAN13 = before
        End Try
    End Sub

    <Fact>
    Public Sub A_photo_imported_becomes_the_product_picture()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName) VALUES (N'PH1', N'Plato')")
        Dim photo = Path.Combine(Path.GetTempPath(), "PH1-" & Guid.NewGuid().ToString("N") & ".jpg")
        Using bmp As New Bitmap(4, 4)
            bmp.Save(photo, Imaging.ImageFormat.Jpeg)
        End Using
        ModuleMain.saveDB(photo, "PH1", True)
        Assert.Equal(ModuleMain.GetFileMd5Hash(photo), MsSQL.SQL_quiry1("SELECT Picture FROM Products WHERE UserCode = N'PH1'", True))
        Assert.NotEqual("", MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'PH1' AND Image IS NOT NULL", True))
        ' The product's picture window shows it.
        Using f As New FormProductImg
            f.loadpic(CInt(MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'PH1'", True)))
            f.Show()
            Assert.True(f.PicturePictureBox.Visible AndAlso f.PicturePictureBox.Image IsNot Nothing)
        End Using
    End Sub

    <Fact>
    Public Sub The_names_of_the_products_selected_in_the_list_are_replaced()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName) VALUES (N'RP1', N'TAZA ROJA')")
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName) VALUES (N'RP2', N'TAZA ROJA XL')")
        ' The program's services (its log), as at the start.
        Global.My.MySettings.Default.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Dim list = Global.My.MyProject.Forms.FormProduct
        ' The list opens on the search it is handed, as the sale hands it.
        ModuleMain.FormProduct_TextBoxFind_Text = "RP1"
        list.Show()
        list.ProductsDataGridView.Rows(0).Selected = True
        Using f As New FormRepalceProductName
            f.Show()
            f.CheckBox已选择商品.Checked = True
            f.RadioButtonProductName.Checked = True
            f.TextBoxOrg.Text = "ROJA"
            f.TextBoxNew.Text = "AZUL"
            f.ButtonChange.PerformClick()
        End Using
        list.Close()
        Assert.Equal("TAZA AZUL", MsSQL.SQL_quiry1("SELECT ProductName FROM Products WHERE UserCode = N'RP1'", True))
        Assert.Equal("TAZA ROJA XL", MsSQL.SQL_quiry1("SELECT ProductName FROM Products WHERE UserCode = N'RP2'", True))
    End Sub

    <Fact>
    Public Sub The_forced_rename_on_the_editor_rewrites_the_open_orders_but_not_the_shipped_or_closed_ones()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, ProductName, UnitPrice) VALUES (N'FN1', N'Jarra', 3)")
        Dim pid = MsSQL.SQL_quiry1("SELECT ProductID FROM Products WHERE UserCode = N'FN1'", True)
        ' An open order, an open one already shipped and a closed one, each with a line of the product.
        For Each o In {"N'服务中', NULL, N'FN abierto'", "N'服务中', GETDATE(), N'FN enviado'", "N'已结账', NULL, N'FN cerrado'"}
            MsSQL.SQL_quiry1("INSERT INTO Orders (Status, ShippedDate, Remark) VALUES (" & o & ")")
            MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductID, ProductName) SELECT MAX(OrderID), " & pid & ", N'Jarra' FROM Orders")
        Next
        Using editor As New FormProductDetails With {.Edit_Usercode = "FN1"}
            editor.Show()
            editor.ProductNameTextBox.Text = "Jarra azul"
            editor.ProductNameTextBox.DataBindings("Text").WriteValue()
            ' Its question answered Yes, then its "完成" closed.
            CallersSalesTests.应答(Sub(box) box.DialogResult = DialogResult.Yes,
                                 Sub() editor.强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem.PerformClick())
        End Using
        Dim names = MsSQL.GetData("SELECT o.Remark, d.ProductName FROM [Order Details] d INNER JOIN Orders o ON o.OrderID = d.OrderID WHERE d.ProductID = " & pid & " ORDER BY o.OrderID")
        Assert.Equal({"FN abierto=Jarra azul", "FN enviado=Jarra", "FN cerrado=Jarra"}, names.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & "=" & r(1).ToString()).ToArray())
    End Sub
End Class
