Imports tienda_Sql

' The purchase's lines grid (Buy > 商品入仓) as a user works it: lines typed in by code + Enter, a line
' removed by its row header and Delete, a quantity typed into a line before 结账.
Public Class PurchaseLinesTests
    Implements IClassFixture(Of GridTypingTests.Tienda)

    Private ReadOnly _cs As String

    Public Sub New(tienda As GridTypingTests.Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    ''' <summary>Opens 商品入仓, types P001 and P002 into its lines (code + Enter), does 做 to the grid, then 结账; gives the purchase's number.</summary>
    Private Function 进货(做 As Action(Of FormPurchase, DataGridView)) As String
        Dim id = ""
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Buy_商品入仓.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormPurchase)().Single(Function(x) x.Visible)
                  Dim g = f.Order_DetailsDataGridView
                  For Each code In {"P001", "P002"}
                      GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                      GridTypingTests.输入(g, code)
                  Next
                  做(f, g)
                  f.ToolStripButtonToPay.PerformClick()
                  id = f.OrderIDTextBox.Text
                  f.Dispose() ' with its timers: the next purchase it makes after 结账 is not made in the next tests
              End Sub)
        Return id
    End Function

    Private Shared Function 查(sql As String) As String
        Return DORVOLIO.vb.MsSQL.SQL_quiry1(sql, True)
    End Function

    ' A line (its cell, then its row header) and Delete, the last line and then the first one, then a code typed
    ' into the new row: the lines are removed and the typed one added (Mono's Rows.Remove took out the grid's row alone,
    ' and from the last line moved the current cell into the new row and took it: each ended the program).
    <Fact>
    Public Sub Lines_removed_by_their_row_header_and_Delete_are_not_stored()
        Dim id = 进货(Sub(f, g)
                           For Each 行 In {1, 0}
                               GridTypingTests.点击(g, "ProductName_Orders", 行)
                               Dim r = g.GetCellDisplayRectangle(0, 行, False)
                               For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                                   GetType(Control).GetMethod(m, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 1, 5, r.Y + 3, 0)})
                               Next
                               GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New KeyEventArgs(Keys.Delete)})
                           Next
                           GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                           GridTypingTests.输入(g, "P002")
                       End Sub)
        Assert.Equal("1", 查("SELECT CAST(COUNT(*) AS nvarchar(9)) FROM [Purchase Details] WHERE OrderID = " & id))
        Assert.Equal("2", 查("SELECT CAST(ProductID AS nvarchar(9)) FROM [Purchase Details] WHERE OrderID = " & id))
    End Sub

    ' A code typed into the new row and Tab fills the line (Mono's grid kept the row its new row, whose cells read
    ' empty: the line had no product and was stored outside the purchase).
    <Fact>
    Public Sub A_code_typed_into_the_new_row_and_Tab_fills_its_line()
        Dim id = 进货(Sub(f, g)
                           GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                           GridTypingTests.输入(g, "P001", Keys.Tab)
                           Assert.Equal("Agua 1L", g("ProductName_Orders", 2).Value)
                       End Sub)
        Assert.Equal("3", 查("SELECT CAST(COUNT(ProductID) AS nvarchar(9)) FROM [Purchase Details] WHERE OrderID = " & id))
    End Sub

    ' 10 typed into the first line's quantity, Tab, a click on the other line: 结账 stores 10.
    <Fact>
    Public Sub A_quantity_typed_then_Tab_and_a_click_on_another_line_is_stored()
        Dim id = 进货(Sub(f, g)
                           GridTypingTests.点击(g, "Quantity_Orders", 0)
                           GridTypingTests.输入(g, "10", Keys.Tab)
                           GridTypingTests.点击(g, "Quantity_Orders", 1)
                       End Sub)
        Assert.Equal(10.0, CDbl(查("SELECT Quantity FROM [Purchase Details] WHERE ProductID = 1 AND OrderID = " & id)))
    End Sub
End Class
