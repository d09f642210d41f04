Imports tienda_Sql

' The bound grids whose new row a click ended the program (Mono's grid took the new row twice and committed the
' first, untouched row: NoNullAllowedException).
Public Class NewRowGridsTests
    Implements IClassFixture(Of GridTypingTests.Tienda)

    Private ReadOnly _cs As String

    Public Sub New(tienda As GridTypingTests.Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    ' 最近更新的商品列表, 调整中心, VIP消费记录 and 推车管理 with a row each show their rows; a click into the new row, Esc, a click
    ' into it again (推车管理's cell begins its edit) and a click on the first row: the screen goes on with its rows, and nothing
    ' is stored (推车管理 saves on CellEndEdit: Mono's commit of the empty edit stored an empty location).
    <Fact>
    Public Sub A_click_into_the_new_row_and_out_again_keeps_the_screen_and_stores_nothing()
        在主菜单(_cs, Sub(menu)
                  ' VIP消费记录 with no record yet, the new row its list's only row: the same steps, then a click on another cell (Mono's
                  ' CancelEdit read the current cell gone with the row taken: the program ended).
                  ' Then, on it and on 调整中心 with no sale, a click into the new row and a click on a header (Mono's sort kept
                  ' the row taken as a row with a negative id), then clicks on the new row (the next click ended the program).
                  For Each 项 In {(menu.TSMenuItem_MM_Config_高级_VIP消费记录, GetType(FormOrderVIP)), (menu.TSMenuItem_MM_Inquiry_调整中心, GetType(FormCusTotalFix))}
                      项.Item1.PerformClick()
                      Dim 空 = Application.OpenForms.Cast(Of Form)().Last(Function(x) x.GetType() Is 项.Item2)
                      Dim g0 = 空.Controls.OfType(Of DataGridView)().Single()
                      Dim 列0 = g0.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible AndAlso Not c.ReadOnly).Name
                      GridTypingTests.点击(g0, 列0, 0)
                      g0.PreProcessMessage(New Message With {.HWnd = g0.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Escape)})
                      GridTypingTests.点击(g0, 列0, 0)
                      GridTypingTests.点击(g0, 列0, 0)
                      GridTypingTests.点击(g0, g0.Columns.Cast(Of DataGridViewColumn)().Last(Function(c) c.Visible).Name, 0)
                      GridTypingTests.点击(g0, 列0, 0)
                      GridTypingTests.点击(g0, 列0, -1)
                      GridTypingTests.点击(g0, 列0, 0)
                      GridTypingTests.点击(g0, g0.Columns.Cast(Of DataGridViewColumn)().Last(Function(c) c.Visible).Name, 0)
                      Assert.True(空.Visible)
                      Assert.Equal(0, g0.NewRowIndex)
                      空.Close()
                  Next
                  For Each 语句 In {"INSERT INTO ProductUpdateLog (ProductID, UpdateTimeStamp, ProductName) VALUES (1, N'1', N'Agua 1L')",
                                    "INSERT INTO Orders (Status, CustomerID, SubTotal, Receivd) VALUES (N'已结账', 1, 5, 5)",
                                    "INSERT INTO OrdersRemoteVIP (CustomerID, Subtotal) VALUES (N'V1', N'5')", "INSERT INTO StockName (stock_ID) VALUES (N'A01')"}
                      DORVOLIO.vb.MsSQL.SQL_quiry1(语句)
                  Next
                  For Each 项 In {(menu.最近更新的商品列表ToolStripMenuItem, GetType(FormProductUpdateLog), "ProductUpdateLog"), (menu.TSMenuItem_MM_Inquiry_调整中心, GetType(FormCusTotalFix), "Customers"), (menu.TSMenuItem_MM_Config_高级_VIP消费记录, GetType(FormOrderVIP), "OrdersRemoteVIP"), (menu.推车管理ToolStripMenuItem, GetType(FormCart), "StockName")}
                      项.Item1.PerformClick()
                      Dim f = Application.OpenForms.Cast(Of Form)().Last(Function(x) x.GetType() Is 项.Item2)
                      Dim g = If(f.Controls.OfType(Of DataGridView)().SingleOrDefault(), CType(f.Controls.Find("DataGridViewStockName", True).Single(), DataGridView))
                      Dim 列 = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Name
                      Dim 存有 = DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM " & 项.Item3, True)
                      Dim 行数 = g.NewRowIndex
                      Assert.True(行数 > 0)
                      ' Then, the grid sorted by a click on a header, the same in a cell that begins its edit (Mono's EndEdit of the
                      ' click on the first row made the untouched row a row: it was kept, or its sort ended the program).
                      For Each 排序 In {False, True}
                          If 排序 Then 列 = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible AndAlso Not c.ReadOnly).Name : GridTypingTests.点击(g, 列, -1)
                          GridTypingTests.点击(g, 列, g.NewRowIndex)
                          g.PreProcessMessage(New Message With {.HWnd = g.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Escape)})
                          GridTypingTests.点击(g, 列, g.NewRowIndex)
                          GridTypingTests.点击(g, 列, 0)

                          Assert.True(f.Visible)
                          Assert.Equal(行数, g.NewRowIndex)
                          Assert.Equal(存有, DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM " & 项.Item3, True))
                      Next
                      ' A click into the new row, a click on a header, then clicks on the first row and on the new row.
                      GridTypingTests.点击(g, 列, g.NewRowIndex)
                      GridTypingTests.点击(g, 列, -1)
                      GridTypingTests.点击(g, 列, 0)
                      GridTypingTests.点击(g, 列, g.NewRowIndex)
                      GridTypingTests.点击(g, 列, 0)
                      Assert.Equal(行数, g.NewRowIndex)
                      Assert.Equal(存有, DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM " & 项.Item3, True))
                      f.Close()
                  Next
              End Sub)
    End Sub
End Class
