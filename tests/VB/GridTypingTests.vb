Imports tienda_Sql

' Lines typed into the grids' new rows (新行DataGridView) as a user types them: clicks on the cells
' (the grid's own mouse handling), the code typed into the cell's editing control, Enter.
Public Class GridTypingTests
    Implements IClassFixture(Of GridTypingTests.Tienda)

    ''' <summary>One database for the class, with two products: P001 Agua 1L (1.00), P002 Leche (2.50).</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            Server.LoadSchema("jalvitia", "INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (N'P001', N'8400000000001', N'Agua 1L', 1, 0.21, 10), (N'P002', N'8400000000002', N'Leche', 2.5, 0.1, 10)")
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _cs As String

    Public Sub New(tienda As Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    ''' <summary>A left click on a cell, through the grid's own mouse handling.</summary>
    Friend Shared Sub 点击(g As DataGridView, 列 As String, 行 As Integer)
        Dim r = g.GetCellDisplayRectangle(g.Columns(列).Index, 行, False)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(Control).GetMethod(m, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 1, r.X + 3, r.Y + 3, 0)})
        Next
    End Sub

    ''' <summary>Text typed into the current cell (its editing control, as a key starts it), then Enter (or 键) as the control takes it.</summary>
    Friend Shared Sub 输入(g As DataGridView, text As String, Optional 键 As Keys = Keys.Enter)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EditingControl.Focus()
        g.EditingControl.PreProcessMessage(New Message With {.HWnd = g.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(键)})
    End Sub

    ' The sale's new row clicked in one cell and then in another, then a code typed + Enter fills the line.
    <Fact>
    Public Sub The_sales_new_row_clicked_twice_then_a_code_typed_fills_its_line()
        在主菜单(_cs, Sub(menu)
                  menu.ToolStripButton_Sale.PerformClick()
                  Dim sale = Global.My.MyProject.Forms.FormOrders
                  sale.BindingNavigatorAddNewItem.PerformClick()
                  Dim g = sale.Order_DetailsDataGridView

                  点击(g, "ProductName_Orders", g.NewRowIndex)
                  点击(g, "UserCode_Orders", g.NewRowIndex)
                  输入(g, "P002")

                  Assert.True(sale.Visible)
                  Assert.Equal("Leche", g("ProductName_Orders", 0).Value)
                  Assert.Equal(1, g.NewRowIndex)
                  sale.JalvitiaDataSet.Order_Details.Clear() ' the sale screen stays for the next classes: no line of this ticket with it
                  sale.Close()
              End Sub)
    End Sub

    ' The sale's last line deleted by the lines' menu 删除: it leaves the ticket (Mono's Rows.Remove took the grid's row alone).
    <Fact>
    Public Sub The_sales_last_line_deleted_leaves_the_ticket()
        在主菜单(_cs, Sub(menu)
                  menu.ToolStripButton_Sale.PerformClick()
                  Dim sale = Global.My.MyProject.Forms.FormOrders
                  sale.BindingNavigatorAddNewItem.PerformClick()
                  Dim g = sale.Order_DetailsDataGridView
                  For Each code In {"P001", "P002"}
                      点击(g, "UserCode_Orders", g.NewRowIndex)
                      输入(g, code)
                  Next
                  点击(g, "ProductName_Orders", 1)
                  sale.删除ToolStripMenuItem1.PerformClick()
                  点击(g, "ProductName_Orders", 0)

                  Assert.True(sale.Visible)
                  Assert.Equal(1, sale.JalvitiaDataSet.Order_Details.Select("", "", DataViewRowState.CurrentRows).Length)
                  sale.JalvitiaDataSet.Order_Details.Clear()
                  sale.Close()
              End Sub)
    End Sub

    ' Esc in a new ticket's code cell, a wrong code whose product list is closed, Esc and a click on another
    ' line: the sale goes on (Mono's grid ended the program: NullReferenceException, NoNullAllowedException) with
    ' its one line, the new row untouched and dropped.
    <Fact>
    Public Sub Esc_and_a_click_on_another_line_after_a_wrong_code_keep_the_sale_with_its_lines()
        在主菜单(_cs, Sub(menu)
                  menu.ToolStripButton_Sale.PerformClick()
                  Dim sale = Global.My.MyProject.Forms.FormOrders
                  sale.BindingNavigatorAddNewItem.PerformClick()
                  Dim g = sale.Order_DetailsDataGridView
                  Dim 列表 As New Timer With {.Interval = 200}
                  AddHandler 列表.Tick, Sub()
                                          For Each f In Application.OpenForms.OfType(Of FormProduct)().Where(Function(x) x.Modal).ToList()
                                              f.Close()
                                          Next
                                      End Sub
                  列表.Start()
                  Try
                      点击(g, "UserCode_Orders", g.NewRowIndex)
                      输入(g, "Q", Keys.Escape)
                      Assert.Equal(New Point(g.Columns("UserCode_Orders").Index, g.NewRowIndex), g.CurrentCellAddress)
                      输入(g, "P001")
                      点击(g, "UserCode_Orders", g.NewRowIndex)
                      输入(g, "ZZZ")
                      点击(g, "UserCode_Orders", g.NewRowIndex)
                      g.PreProcessMessage(New Message With {.HWnd = g.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Escape)})
                      点击(g, "Quantity_Orders", 0)
                  Finally
                      列表.Dispose()
                  End Try

                  Assert.True(sale.Visible)
                  Assert.Equal(0, g.CurrentCellAddress.Y)
                  Assert.Equal({"Agua 1L"}, sale.JalvitiaDataSet.Order_Details.Select(Function(x) x.ProductName).ToArray())
                  Assert.Equal(1, g.NewRowIndex)
                  sale.JalvitiaDataSet.Order_Details.Clear()
                  sale.Close()
              End Sub)
    End Sub

    ' The first column the sale's lines show is the code column (ProductID is hidden, as in 零售单 and
    ' 开单Beta): a code typed there + Enter fills its line.
    <Fact>
    Public Sub A_code_typed_into_the_sales_first_column_fills_its_line()
        在主菜单(_cs, Sub(menu)
                  menu.ToolStripButton_Sale.PerformClick()
                  Dim sale = Global.My.MyProject.Forms.FormOrders
                  sale.BindingNavigatorAddNewItem.PerformClick()
                  Dim g = sale.Order_DetailsDataGridView

                  Dim 第一列 = g.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First().Name
                  点击(g, 第一列, g.NewRowIndex)
                  输入(g, "P002")

                  Assert.Equal("UserCode_Orders", 第一列)
                  Assert.Equal("Leche", g("ProductName_Orders", 0).Value)
                  sale.JalvitiaDataSet.Order_Details.Clear()
                  sale.Close()
              End Sub)
    End Sub

    ' Locations: FormStockName (FormWMSMain's 库位) takes two locations typed into its new row + Enter, and 确定 stores them.
    <Fact>
    Public Sub A_location_typed_into_the_locations_grid_is_stored()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_库位商品存放管理.PerformClick()
                  Dim wms = Application.OpenForms.OfType(Of FormWMSMain)().Last()
                  wms.库位ToolStripMenuItem.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormStockName)().Last()
                  Dim g = f.StockNameDataGridView

                  For Each 库位 In {"A-07", "A-08"}
                      点击(g, "DataGridViewTextBoxColumn2", g.NewRowIndex)
                      输入(g, 库位)
                  Next
                  f.ButtonMove.Focus()
                  f.ButtonMove.PerformClick()

                  Assert.Equal("2", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT CAST(COUNT(*) AS nvarchar(9)) FROM StockName WHERE stock_ID IN (N'A-07', N'A-08')", True))
                  wms.Close()
              End Sub)
    End Sub

    ' The purchase (Buy > 商品入仓): two codes typed into its lines grid + Enter give two lines, and 结账 stores them with the stock up.
    <Fact>
    Public Sub Two_codes_typed_into_the_purchases_lines_are_stored_with_the_stock_up()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                  Dim g = f.Order_DetailsDataGridView

                  For Each code In {"P001", "P002"}
                      点击(g, "UserCode_Orders", g.NewRowIndex)
                      输入(g, code)
                  Next
                  f.ToolStripButtonToPay.PerformClick()

                  Dim id = f.OrderIDTextBox.Text
                  f.Dispose() ' with its timers: the next purchase it makes after 结账 is not made in the next classes
                  Assert.Equal("2", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM [Purchase Details] WHERE ProductID IN (1, 2) AND OrderID = " & id, True))
                  Assert.Equal(22.0, CDbl(DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT SUM(UnitsInStock) FROM Products", True)))
              End Sub)
    End Sub

    ' The purchase's last line's quantity typed + Enter (the move into the new row): the purchase goes on, the
    ' quantity is the line's and the cursor is in the new row.
    <Fact>
    Public Sub A_quantity_typed_with_Enter_in_the_purchases_last_line_is_kept()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                  Dim g = f.Order_DetailsDataGridView
                  For Each code In {"P001", "P002"}
                      点击(g, "UserCode_Orders", g.NewRowIndex)
                      输入(g, code)
                  Next

                  点击(g, "Quantity_Orders", 1)
                  输入(g, "20")

                  Assert.True(f.Visible)
                  Assert.Equal(20.0, CDbl(g("Quantity_Orders", 1).Value))
                  Assert.Equal(g.NewRowIndex, g.CurrentCellAddress.Y)
                  f.Dispose()
              End Sub)
    End Sub

    ' 鞋类管理 颜色: a colour typed into FormRopaColor's new row (its name, Tab, its code, Enter) is stored by its save.
    <Fact>
    Public Sub A_colour_typed_with_its_code_is_stored()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_鞋类管理_颜色.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRopaColor)().Last()
                  Dim g = f.ColorDataGridView

                  点击(g, g.Columns(0).Name, g.NewRowIndex)
                  输入(g, "Rojo", Keys.Tab)
                  输入(g, "R01")
                  f.ColorBindingNavigatorSaveItem.PerformClick()

                  Assert.Equal("R01", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT Code FROM Color WHERE Color = N'Rojo'", True))
                  f.Close()
              End Sub)
    End Sub

    ' 鞋类管理 尺寸: "abc" typed into a size (numeric, not null) + Tab is refused by the grid, as on Windows; the
    ' program goes on and the sizes then typed in its place are stored by the save.
    <Fact>
    Public Sub Letters_typed_as_a_size_are_refused_and_the_sizes_then_typed_are_stored()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_鞋类管理_尺寸.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRopaSize)().Last()
                  Dim g = f.SizeDataGridView

                  点击(g, g.Columns(0).Name, g.NewRowIndex)
                  输入(g, "abc", Keys.Tab)
                  Assert.Equal(0, g.CurrentCellAddress.X)
                  输入(g, "36", Keys.Tab)
                  输入(g, "46")
                  f.ColorBindingNavigatorSaveItem.PerformClick()

                  Assert.Equal("46", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT CAST(End_Size AS nvarchar(9)) FROM Size WHERE Start_Size = 36", True))
                  f.Close()
              End Sub)
    End Sub
End Class
