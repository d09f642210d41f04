Imports System.Data.SqlClient
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports tienda_Sql

' [R]: the product editor (FormProductEditor20) as Stock > 商品列表 > 新添 opens it, on the program's
' schema in the SQL Server stand-in (no supplier yet), after the program's start (App.Main).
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
End Class
