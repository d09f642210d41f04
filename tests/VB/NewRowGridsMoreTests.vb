Imports tienda_Sql

' Grids whose rows are filled while they are bound (Stock > 查询's bins, the purchase import's products): the rows
' show and a click on a row or into the new row leaves the program running and the list as it was.
Public Class NewRowGridsMoreTests
    Implements IClassFixture(Of GridTypingTests.Tienda)

    Private ReadOnly _cs As String

    Public Sub New(tienda As GridTypingTests.Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    ' Stock > 查询 (FormStockAdmin), its 库位 tab: a click on a bin (Mono's grid had taken its new row as a new bin when
    ' the bins came in: NoNullAllowedException 'stock_ID').
    <Fact>
    Public Sub A_click_on_a_bin_of_the_stock_screen_keeps_the_bins()
        在主菜单(_cs, Sub(menu)
                  DORVOLIO.vb.MsSQL.SQL_quiry1("INSERT INTO StockName (stock_ID) VALUES (N'A-01'), (N'B-02')")
                  menu.TSMenuItem_MM_Stock_查询.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormStockAdmin)().Single(Function(x) x.Visible)
                  f.TabControl1.SelectedTab = f.TabPageStockName
                  Application.DoEvents()
                  Dim g = f.StockNameDataGridView
                  GridTypingTests.点击(g, g.Columns(1).Name, 1)
                  GridTypingTests.点击(g, g.Columns(1).Name, g.NewRowIndex)
                  GridTypingTests.点击(g, g.Columns(1).Name, 0)

                  Assert.Equal(3, g.RowCount)
                  Assert.Equal(2, f.wmsDataSet.StockName.Count)
                  f.Close()
              End Sub)
    End Sub

    ' 商品入仓 > 导入进货单 (FormPurchaseImportGH): after 导入 the products show, and a click into the new row and on a
    ' product leaves them as they were (Mono's grid showed none, and the click ended the program: 'UserCode').
    <Fact>
    Public Sub The_purchase_imports_products_show_and_a_click_into_its_new_row_keeps_them()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                  Dim p = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                  p.导入进货单ToolStripMenuItem.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormPurchaseImportGH)().Single(Function(x) x.Visible)
                  ' The file picked in 导入's dialog, then the OK of its closing message.
                  f.OpenFileDialog.FileName = GetType(NewRowGridsMoreTests).Assembly.Location
                  Dim t As New Timer With {.Interval = 200}
                  AddHandler t.Tick, Sub()
                                         For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.AcceptButton IsNot Nothing AndAlso x IsNot f).ToList()
                                             d.AcceptButton.PerformClick()
                                         Next
                                         For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                             m.Close()
                                         Next
                                     End Sub
                  t.Start()
                  f.ToolStripButtonImport.PerformClick()
                  t.Dispose()
                  Dim g = f.DataGridView1
                  GridTypingTests.点击(g, g.Columns(2).Name, g.NewRowIndex)
                  GridTypingTests.点击(g, g.Columns(2).Name, 0)

                  Assert.Equal(3, g.RowCount)
                  Assert.Equal(2, f.JalvitiaDataSet.Products.Count)
                  f.Close()
                  p.Dispose()
              End Sub)
    End Sub
End Class
