Imports System.Data.SqlClient
Imports tienda_Sql

' 开单Beta (main menu Orders > 开单Beta, FormOrders_Style2): a sale typed from the keyboard.
Public Class SaleBetaTests
    Implements IClassFixture(Of SaleNewRowTests.Tienda)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As SaleNewRowTests.Tienda)
        _server = tienda.Server
    End Sub

    ''' <summary>Logs in as admin, stores the products 商品 (SQL VALUES), opens 开单Beta from the main menu, lets it
    ''' settle (its start timer places the cursor) and hands it to 做.</summary>
    Private Sub 在开单Beta(商品 As String, 做 As Action(Of FormOrders_Style2, SqlConnection))
        Dim cs = _server.ConnectionString("jalvitia")
        在主菜单(cs, Sub(menu)
                      Using cnn As New SqlConnection(cs)
                          cnn.Open()
                          Call New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES " & 商品, cnn).ExecuteNonQuery()
                          menu.开单BetaToolStripMenuItem.PerformClick()
                          Dim bis = Now.AddMilliseconds(500)
                          Do While Now < bis : Application.DoEvents() : Loop
                          做(Global.My.MyProject.Forms.FormOrders_Style2, cnn)
                          Global.My.MyProject.Forms.FormOrders_Style2.Close()
                          Assert.Empty(Application.OpenForms.OfType(Of FormOrders_Style2)())
                      End Using
                  End Sub)
    End Sub

    ''' <summary>Text typed into the current cell (a key starts its edit), then a key as the cell's editing control takes it.</summary>
    Private Shared Sub 输入(g As DataGridView, text As String, Optional 键 As Keys = Keys.Enter)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EditingControl.Focus()
        g.EditingControl.PreProcessMessage(New Message With {.HWnd = g.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(键)})
    End Sub

    ' Two codes typed where the screen leaves the cursor + Enter fill their lines; the first line's quantity
    ' typed recomputes it; 结账F12 shows the whole total on FormPay and, paid, the ticket is stored checked
    ' out with its lines, total and stock.
    <Fact>
    Public Sub A_beta_sale_typed_from_the_keyboard_and_paid_is_stored_with_its_total_and_stock()
        Dim answer As New Timer With {.Interval = 200}
        Dim 付款合计 As String = ""
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        If TypeOf f Is FormPay Then 付款合计 = CType(f, FormPay).TextBoxTTOTAL.Text : CType(f, FormPay).TextBoxPay.Text = "10" : CType(f, FormPay).OK_Button.PerformClick() Else f.Close()
                                    Next
                                End Sub
        Try
            在开单Beta("(N'B1', N'8400000000311', N'Pan', 1, 0.21, 10), (N'B2', N'8400000000312', N'Vino', 2.5, 0.1, 10)",
                     Sub(sale, cnn)
                         Dim g = sale.Order_DetailsDataGridView
                         Dim oid = CInt(sale.OrderIDTextBox.Text)
                         输入(g, "8400000000311")
                         输入(g, "B2")
                         Assert.Equal({"Pan", "Vino"}, {g("ProductName_Orders", 0).Value, g("ProductName_Orders", 1).Value})
                         g.CurrentCell = g("Quantity_Orders", 0)
                         输入(g, "3")
                         Assert.Equal(3.0, CDbl(g("Subtotal_Orders", 0).Value))
                         answer.Start()

                         sale.ToolStripButtonPrint.PerformClick()

                         answer.Stop()
                         Assert.Equal(5.5D, CDec(付款合计))
                         Using r = New SqlCommand("SELECT Status, SubTotal FROM Orders WHERE OrderID = " & oid, cnn).ExecuteReader()
                             Assert.True(r.Read())
                             Assert.Equal("已结账", r.GetString(0))
                             Assert.Equal(5.5D, r.GetDecimal(1))
                         End Using
                         Assert.Equal(2, CInt(New SqlCommand("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteScalar()))
                         Assert.Equal(7.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'B1'", cnn).ExecuteScalar()))
                         Global.My.MyProject.Forms.FormOrders.Close()
                     End Sub)
        Finally
            answer.Dispose()
        End Try
    End Sub

    ' 打印报价单 with 打印大票 on and OrderFormatNewA4 off opens the order's A4 preview (FormOrdersA4), and 关闭
    ' closes it (Mono's validation of its box bound to the order's NULL SubTotal refused the close).
    <Fact>
    Public Sub The_A4_preview_of_a_quotation_closes()
        Dim s = Global.My.MySettings.Default
        Dim before = {s.PrnA4, s.OrderFormatNewA4}
        Try
            s.OrderFormatNewA4 = False
            在开单Beta("(N'B11', N'8400000000321', N'Miel', 4, 0.1, 10)",
                     Sub(sale, cnn)
                         If Not s.PrnA4 Then sale.打印大票ToolStripMenuItem.PerformClick()
                         输入(sale.Order_DetailsDataGridView, "B11")
                         sale.打印报价单ToolStripMenuItem.PerformClick()
                         Dim a4 = Application.OpenForms.OfType(Of FormOrdersA4)().Single()
                         a4.ButtonClose.PerformClick()
                         Assert.True(a4.IsDisposed)
                     End Sub)
        Finally
            s.PrnA4 = before(0)
            s.OrderFormatNewA4 = before(1)
        End Try
    End Sub

    ' A quantity mistyped (".") + Enter drops its line, as the screen's DataError sets out to (under Mono it ended
    ' the program: stack overflow); the next code typed fills the next line.
    <Fact>
    Public Sub A_quantity_mistyped_drops_its_line()
        在开单Beta("(N'B3', N'8400000000313', N'Sal', 1, 0.21, 10), (N'B4', N'8400000000314', N'Te', 2, 0.21, 10)",
                 Sub(sale, cnn)
                     Dim g = sale.Order_DetailsDataGridView
                     输入(g, "B3")
                     输入(g, "B4")
                     g.CurrentCell = g("Quantity_Orders", 0)
                     输入(g, ".")
                     Application.DoEvents() ' the line is removed once the key's move is over
                     Assert.Equal({"Te"}, sale.JalvitiaDataSet.Order_Details.Select(Function(x) x.ProductName).ToArray())
                     Assert.True(g.Focused)
                     g.CurrentCell = g("UserCode_Orders", g.NewRowIndex)
                     输入(g, "B3")
                     Assert.Equal("Sal", g("ProductName_Orders", 1).Value)
                 End Sub)
    End Sub
    ' A quantity mistyped (".") + Enter on the ticket's only line drops it once Enter's move is over (removed
    ' during the move, the move committed the empty new row and the program ended); the cursor is in the new row's
    ' code cell, where the next code typed fills its line.
    <Fact>
    Public Sub A_quantity_mistyped_on_the_only_line_drops_it_and_the_ticket_goes_on()
        在开单Beta("(N'B5', N'8400000000315', N'Miel', 4, 0.1, 10)",
                 Sub(sale, cnn)
                     Dim g = sale.Order_DetailsDataGridView
                     输入(g, "B5")
                     g.CurrentCell = g("Quantity_Orders", 0)
                     输入(g, ".")
                     Application.DoEvents()
                     Assert.True(sale.Visible)
                     Assert.Empty(sale.JalvitiaDataSet.Order_Details.Where(Function(x) x.RowState <> DataRowState.Deleted AndAlso x.RowState <> DataRowState.Detached))
                     Assert.Equal(New Point(g.Columns("UserCode_Orders").Index, g.NewRowIndex), g.CurrentCellAddress)
                     输入(g, "B5")
                     Assert.Equal("Miel", g("ProductName_Orders", 0).Value)
                 End Sub)
    End Sub

    ' A double-click on a line opens its product's editor (FormProductDetails), which shows a discontinued
    ' product's box ticked and closes (Mono's grid raises no CellContentDoubleClick, and its binding showed the box unticked).
    <Fact>
    Public Sub A_double_click_on_a_line_opens_its_product_with_its_discontinued_box_and_the_editor_closes()
        Dim ticked As Boolean?
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of FormProductDetails)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                        ticked = f.DiscontinuedCheckBox.Checked
                                        f.Close()
                                    Next
                                End Sub
        Try
            在开单Beta("(N'B7', N'8400000000317', N'Cava', 6, 0.21, 10)",
                     Sub(sale, cnn)
                         Call New SqlCommand("UPDATE Products SET Discontinued = 1 WHERE UserCode = N'B7'", cnn).ExecuteNonQuery()
                         Dim g = sale.Order_DetailsDataGridView
                         输入(g, "B7")
                         g.CurrentCell = g("UserCode_Orders", 0)
                         answer.Start()
                         GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, 0)})
                         Assert.Empty(Application.OpenForms.OfType(Of FormProductDetails)())
                     End Sub)
        Finally
            answer.Dispose()
        End Try
        Assert.True(ticked)
    End Sub

    ' A ticket left untouched closes without an error box (its save on close committed the grid's empty new
    ' row: 数据存储出现问题).
    <Fact>
    Public Sub An_untouched_ticket_closes_without_an_error()
        Dim boxes As New List(Of String)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        boxes.Add(f.Text)
                                        f.Close()
                                    Next
                                End Sub
        Try
            在开单Beta("(N'B6', N'8400000000316', N'Sal', 1, 0.21, 10)",
                     Sub(sale, cnn)
                         answer.Start()
                     End Sub)
        Finally
            answer.Dispose()
        End Try
        Assert.Empty(boxes)
    End Sub

    ' On 开单Beta and on 零售单 a code typed into the new row and left with Tab fills its line, the total shown with
    ' it, as with Enter (Mono's grid committed it while the row was still its new row: the line got no product, and the
    ' total counted it only at a later key); a code with no product gives what Enter gives: 开单Beta drops its line and opens
    ' the product list on the code (with Enter this ended the program: stack overflow), 零售单 keeps it in edit, marked
    ' 号码不存在; paid then, each ticket is stored with its two good lines and total (零售单's save ended the program).
    <Fact>
    Public Sub A_code_left_with_Tab_fills_its_line_on_the_beta_and_the_simple_sale()
        Dim boxes As New List(Of String)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        If TypeOf f Is FormPay Then
                                            CType(f, FormPay).TextBoxPay.Text = "10" : CType(f, FormPay).OK_Button.PerformClick()
                                        Else
                                            boxes.Add(If(TypeOf f Is FormProduct, "FormProduct " & CType(f, FormProduct).TextBoxFind.Text, Convert.ToString(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)))) : f.Close()
                                        End If
                                    Next
                                End Sub
        Try
            在开单Beta("(N'B9', N'8400000000319', N'Pan', 1, 0.21, 10), (N'B10', N'8400000000320', N'Vino', 2.5, 0.1, 10)",
                     Sub(beta, cnn)
                         answer.Start()
                         ' Each code typed into the new row + Tab (+ Enter where marked ↵): the total shown once the key's move is over.
                         Dim 键入 = Function(表 As DataGridView, 合计 As Label, codes As String()) As String()
                                      Return codes.Select(Function(code)
                                                              GridTypingTests.点击(表, "UserCode_Orders", 表.NewRowIndex)
                                                              GridTypingTests.输入(表, code.TrimEnd("↵"c), If(code.EndsWith("↵"), Keys.Enter, Keys.Tab))
                                                              Dim bis = Now.AddMilliseconds(500)
                                                              Do While Now < bis : Application.DoEvents() : Loop
                                                              Return 合计.Text
                                                          End Function).ToArray()
                                  End Function
                         Dim 已存 = Function(单号 As String) New SqlCommand("SELECT Status + N'|' + CAST(SubTotal AS nvarchar) + N'|' + CAST((SELECT COUNT(*) FROM [Order Details] WHERE OrderID = " & 单号 & ") AS nvarchar) FROM Orders WHERE OrderID = " & 单号, cnn).ExecuteScalar()
                         Dim g = beta.Order_DetailsDataGridView
                         Dim oid = beta.OrderIDTextBox.Text
                         Assert.Equal({"1.00", "1.00", "3.50", "3.50"}, 键入(g, beta.SubtotalLabel1, {"B9", "ZZZ", "B10", "ZZZ↵"}))
                         Assert.Equal({"Pan", "Vino"}, {g("ProductName_Orders", 0).Value, g("ProductName_Orders", 1).Value})
                         Assert.Equal({"FormProduct ZZZ", "FormProduct ZZZ"}, boxes)
                         beta.ToolStripButtonPrint.PerformClick()
                         Assert.Equal("已结账|3.5|2", 已存(oid))
                         Global.My.MyProject.Forms.FormOrders.Close()

                         Global.My.MyProject.Forms.FormMainMenu.ToolStripButton_SimpleSale.PerformClick()
                         Dim simple = Global.My.MyProject.Forms.FormOrdersSimple
                         g = simple.Order_DetailsDataGridView
                         oid = simple.OrderIDTextBox.Text
                         Assert.Equal({"1.00", "3.50", "3.50"}, 键入(g, simple.SubtotalLabel1, {"B9", "B10", "ZZZ"}))
                         Assert.Equal("号码不存在", g.Rows(g.NewRowIndex).ErrorText)
                         simple.ToolStripButtonPrint.PerformClick()
                         Assert.Equal("已结账|3.5|2", 已存(oid))
                         Assert.Equal(2, boxes.Count)
                         Assert.Equal(8.0, CDbl(New SqlCommand("SELECT UnitsInStock FROM Products WHERE UserCode = N'B10'", cnn).ExecuteScalar()))
                         answer.Stop()
                         simple.Close()
                     End Sub)
        Finally
            answer.Dispose()
        End Try
    End Sub

    ' On 开单Beta each code typed into the new row + Enter fills its line and the total counts it (Mono's grid raised
    ' no KeyUp for that Enter, whose KeyUp gives the totals: they kept the last value).
    <Fact>
    Public Sub Two_codes_typed_with_Enter_on_the_beta_each_show_the_total()
        在开单Beta("(N'B12', N'8400000000322', N'Pan', 1, 0.21, 10), (N'B13', N'8400000000323', N'Vino', 2.5, 0.1, 10)",
                 Sub(beta, cnn)
                     Dim g = beta.Order_DetailsDataGridView
                     Assert.Equal({"1.00", "3.50"}, {"B12", "B13"}.Select(Function(code)
                                                                            GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                                                                            GridTypingTests.输入(g, code)
                                                                            Application.DoEvents()
                                                                            Return beta.SubtotalLabel1.Text
                                                                        End Function).ToArray())
                 End Sub)
    End Sub

    ' A line's code retyped with a product without discount drops the discount of the product it had, and
    ' the line's subtotal is the new product's full price.
    <Fact>
    Public Sub A_line_retyped_with_a_product_without_discount_loses_the_old_discount()
        在开单Beta("(N'B14', N'8400000000324', N'Queso', 10, 0.1, 10), (N'B15', N'8400000000325', N'Leche', 2, 0.1, 10)",
                 Sub(beta, cnn)
                     Call New SqlCommand("UPDATE Products SET Discount = 50 WHERE UserCode = N'B14'", cnn).ExecuteNonQuery()
                     Dim g = beta.Order_DetailsDataGridView
                     输入(g, "B14")
                     Assert.Equal(5.0, CDbl(g("Subtotal_Orders", 0).Value))
                     g.CurrentCell = g("UserCode_Orders", 0)
                     输入(g, "B15")
                     Assert.Equal("Leche", g("ProductName_Orders", 0).Value)
                     Assert.Equal(2.0, CDbl(g("Subtotal_Orders", 0).Value))
                 End Sub)
    End Sub

    ''' <summary>On 开单Beta with the products 商品, 做 prints the Chinese ticket (打印中文小票, TicketNew as 明细 says); the
    ''' ticket's text.</summary>
    Private Function 中文小票(商品 As String, 明细 As Boolean, 做 As Action(Of FormOrders_Style2)) As String
        Dim 小票 As String = Nothing
        在开单Beta(商品, Sub(beta, cnn)
                          Dim s = Global.My.MySettings.Default
                          Dim before = (s.PrnA4, s.TicketChn, s.PrnTicketUnicode, s.TicketNew)
                          Try
                              s.PrnA4 = False : s.TicketChn = True : s.PrnTicketUnicode = True : s.TicketNew = 明细
                              做(beta)
                              小票 = CStr(GetType(FormOrders_Style2).GetField("prn_string", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(beta))
                          Finally
                              s.PrnA4 = before.Item1 : s.TicketChn = before.Item2 : s.PrnTicketUnicode = before.Item3 : s.TicketNew = before.Item4
                          End Try
                      End Sub)
        Return 小票
    End Function

    ' The Chinese ticket of a quotation leaves out a line without discount (the column takes NULL) and prints the lines
    ' after it (that line ended the ticket's lines).
    <Fact>
    Public Sub The_chinese_ticket_prints_the_lines_after_a_line_without_discount()
        Dim 小票 = 中文小票("(N'B16', N'8400000000326', N'Arroz', 2, 0.1, 10), (N'B17', N'8400000000327', N'Sopa', 3, 0.1, 10)", False,
                        Sub(beta)
                            输入(beta.Order_DetailsDataGridView, "B16")
                            输入(beta.Order_DetailsDataGridView, "B17")
                            beta.Order_DetailsDataGridView("Discount_Orders", 0).Value = DBNull.Value
                            beta.打印报价单ToolStripMenuItem.PerformClick()
                        End Sub)
        Assert.Contains("Sopa", 小票)
    End Sub

    ' With a payment of 10 taken and the ticket's card and voucher boxes empty (a new ticket's), the Chinese ticket
    ' of a quotation shows the cash given (the empty boxes failed their comparison, which dropped every payment line).
    <Fact>
    Public Sub The_chinese_ticket_shows_the_cash_given_when_the_card_box_is_empty()
        Dim 小票 = 中文小票("(N'B18', N'8400000000328', N'Te', 4, 0.1, 10)", False,
                        Sub(beta)
                            输入(beta.Order_DetailsDataGridView, "B18")
                            Global.My.MyProject.Forms.FormPay.TextBoxPay.Text = "10"
                            beta.打印报价单ToolStripMenuItem.PerformClick()
                        End Sub)
        Assert.Contains(ModuleMain.FormatNumber_BuyDalriNex(10), 小票)
    End Sub

    ' A ticket cancelled (Clear) after another till deleted it says that it was not stored before it offers a new
    ' ticket (the failed save was dropped).
    <Fact>
    Public Sub A_cancel_that_is_not_stored_says_so()
        Dim boxes As New List(Of String)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        boxes.Add(f.Text)
                                        f.Close()
                                    Next
                                End Sub
        Try
            在开单Beta("(N'B20', N'8400000000330', N'Sal', 1, 0.21, 10)",
                     Sub(beta, cnn)
                         Call New SqlCommand("DELETE FROM Orders WHERE OrderID = " & CInt(beta.OrderIDTextBox.Text), cnn).ExecuteNonQuery()
                         answer.Start()
                         beta.ClearToolStripMenuItem.PerformClick()
                     End Sub)
        Finally
            answer.Dispose()
        End Try
        Assert.Equal({"数据存储出现问题", "销售"}, boxes)
    End Sub

    ' With TicketNew on (its default), the Chinese ticket of a quotation holds the lines FormTicket gives (it took the
    ' screen's own TicketNew, which nothing fills: no line).
    <Fact>
    Public Sub The_chinese_ticket_with_TicketNew_holds_the_lines()
        Dim 小票 = 中文小票("(N'B19', N'8400000000329', N'Cafe', 5, 0.1, 10)", True,
                        Sub(beta)
                            输入(beta.Order_DetailsDataGridView, "B19")
                            beta.打印报价单ToolStripMenuItem.PerformClick()
                        End Sub)
        Assert.Contains("Cafe", 小票)
    End Sub
End Class
