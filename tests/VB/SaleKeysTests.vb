Imports System.Data.SqlClient
Imports tienda_Sql

' The sale screen (FormOrders) as the till takes it: codes typed into the lines grid and Enter, the
' product list for a code not found, a changed quantity and line discount, 折上折, F12 to pay.
Public Class SaleKeysTests
    Implements IClassFixture(Of SaleKeysTests.Tienda)

    ''' <summary>One database for the class, with two products: P1 (1.00, 21 %) and P2 (2.50, 10 %).</summary>
    Public Class Tienda
        Implements IDisposable
        Public ReadOnly Server As New SqlServerStandIn()
        Public Sub New()
            Server.LoadSchema("jalvitia", "INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (N'P1', N'8400000000111', N'Agua', 1, 0.21, 10), (N'P2', N'8400000000222', N'Leche', 2.5, 0.1, 10)")
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As Tienda)
        _server = tienda.Server
    End Sub

    ''' <summary>
    ''' Opens a new ticket from the main menu's sale button and hands it to 做; 应答 answers each modal
    ''' window that opens meanwhile.
    ''' </summary>
    Private Sub 在销售界面(应答 As Action(Of Form), 做 As Action(Of FormOrders, SqlConnection))
        Dim cs = _server.ConnectionString("jalvitia")
        Dim s = Global.My.MySettings.Default
        Dim beforeFlags = {s.PRINT_PREVIEW, s.ShowPListWhen2SameBarcode}
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        应答(f)
                                    Next
                                End Sub
        Try
            s.PRINT_PREVIEW = True
            s.ShowPListWhen2SameBarcode = True
            在主菜单(cs, Sub(menu)
                          menu.ToolStripButton_Sale.PerformClick()
                          Dim sale = Global.My.MyProject.Forms.FormOrders
                          sale.BindingNavigatorAddNewItem.PerformClick()
                          answer.Start()
                          Using cnn As New SqlConnection(cs)
                              cnn.Open()
                              做(sale, cnn)
                          End Using
                          answer.Stop()
                          sale.Close()
                      End Sub)
        Finally
            answer.Dispose()
            s.PRINT_PREVIEW = beforeFlags(0)
            s.ShowPListWhen2SameBarcode = beforeFlags(1)
            s.Save()
        End Try
    End Sub

    ''' <summary>
    ''' Types text into the cell (column, row; the new row for -1; the current cell for no column) of the
    ''' lines grid and presses a key, as at the till.
    ''' </summary>
    Private Shared Sub 输入(sale As FormOrders, 列 As String, 行 As Integer, text As String, Optional key As Keys = Keys.Enter)
        Dim g = sale.Order_DetailsDataGridView
        If 列 IsNot Nothing Then g.CurrentCell = g(列, If(行 < 0, g.NewRowIndex, 行))
        If text IsNot Nothing Then
            If g.EditingControl Is Nothing Then g.BeginEdit(True)
            g.EditingControl.Text = text
            g.EditingControl.Focus()
        End If
        sale.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sale, {New Message(), key})
    End Sub

    ' F12 on the sale pays it (ToolStripButtonToPay → FormPay), and the ticket is stored as paid.
    <Fact>
    Public Sub F12_pays_the_ticket()
        在销售界面(Sub(f) If TypeOf f Is FormPay Then CType(f, FormPay).OK_Button.PerformClick() Else f.Close(),
                 Sub(sale, cnn)
                     输入(sale, "UserCode_Orders", -1, "P2")
                     Dim oid = CInt(sale.OrderIDTextBox.Text)

                     输入(sale, "UserCode_Orders", -1, Nothing, Keys.F12)

                     Using r = New SqlCommand("SELECT Status, SubTotal FROM Orders WHERE OrderID = " & oid, cnn).ExecuteReader()
                         Assert.True(r.Read())
                         Assert.Equal("已结账", r.GetString(0))
                         Assert.Equal(2.5D, r.GetDecimal(1))
                     End Using
                 End Sub)
    End Sub

    ''' <summary>F12 on a ticket of one P2 (2.50, 10 % in it), FormPay answered by 付款; the ticket's number.</summary>
    Private Function 结账P2(付款 As Action(Of FormPay), Optional 其他 As Action(Of Form) = Nothing, Optional 之前 As Action(Of FormOrders) = Nothing, Optional 之后 As Action(Of FormOrders, SqlConnection) = Nothing) As Integer
        Dim oid As Integer
        在销售界面(Sub(f)
                   If TypeOf f Is FormPay Then
                       付款(CType(f, FormPay))
                   ElseIf 其他 IsNot Nothing Then
                       其他(f)
                   Else
                       f.Close()
                   End If
               End Sub,
               Sub(sale, cnn)
                   输入(sale, "UserCode_Orders", -1, "P2")
                   oid = CInt(sale.OrderIDTextBox.Text)
                   If 之前 IsNot Nothing Then 之前(sale)
                   输入(sale, "UserCode_Orders", -1, Nothing, Keys.F12)
                   If 之后 IsNot Nothing Then 之后(sale, cnn)
               End Sub)
        Return oid
    End Function

    Private Function 读(sql As String) As Object
        Using cnn As New SqlConnection(_server.ConnectionString("jalvitia"))
            cnn.Open()
            Return New SqlCommand(sql, cnn).ExecuteScalar()
        End Using
    End Function

    ' Factura ticked at the payment gives the ticket the next invoice number and the shop's tax type.
    <Fact>
    Public Sub An_invoice_ticked_at_the_payment_gets_the_next_invoice_number()
        Dim 下一个 = CInt(读("SELECT ISNULL(MAX(FacturaID), 0) + 1 FROM Orders"))
        Dim oid = 结账P2(Sub(pago)
                           pago.CheckBoxFac.Checked = True
                           pago.OK_Button.PerformClick()
                       End Sub)

        Assert.Equal(下一个, CInt(读("SELECT FacturaID FROM Orders WHERE OrderID = " & oid)))
        Assert.Equal(Global.My.MySettings.Default.DefaultTaxType, CInt(读("SELECT TaxType FROM Orders WHERE OrderID = " & oid)))
    End Sub

    ' A customer picked for the ticket whose tax type was never set sells at the shop's tax type.
    <Fact>
    Public Sub A_customer_picked_with_no_tax_type_sells_at_the_shops_tax()
        Dim cid = CInt(读("INSERT INTO Customers (CompanyName) VALUES (N'Sin Tipo'); SELECT CAST(SCOPE_IDENTITY() AS int)"))
        Dim oid = 结账P2(Sub(pago) pago.OK_Button.PerformClick(),
                       Sub(f)
                           Dim c = TryCast(f, FormCustomer)
                           If c Is Nothing Then
                               f.Close()
                               Return
                           End If
                           Dim g = c.CustomersDataGridView
                           g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("CustomerID").Value) = cid).Cells("CompanyName")
                           g.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New KeyEventArgs(Keys.Enter)})
                       End Sub,
                       Sub(sale) sale.ToolStripButtonClient.PerformClick())

        Assert.Equal(cid, CInt(读("SELECT CustomerID FROM Orders WHERE OrderID = " & oid)))
        ' 2.50 with 10 % in it.
        Assert.Equal(0.23D, Math.Round(CDec(读("SELECT TaxC FROM Orders WHERE OrderID = " & oid)), 2))
    End Sub

    ' A ticket with no customer picked is the schema's default customer's (1), whose spending
    ' starts at 0 and takes in the ticket.
    <Fact>
    Public Sub A_ticket_with_no_customer_picked_is_the_default_customers_and_adds_to_its_spending()
        Dim 之前 = CDec(读("SELECT ConsumerOnOrder FROM Customers WHERE CustomerID = 1"))
        Dim oid = 结账P2(Sub(pago) pago.OK_Button.PerformClick())

        Assert.Equal(1, CInt(读("SELECT CustomerID FROM Orders WHERE OrderID = " & oid)))
        Assert.Equal(之前 + 2.5D, CDec(读("SELECT ConsumerOnOrder FROM Customers WHERE CustomerID = 1")))
    End Sub

    ' A checked-out ticket is final, and 客户消费趋势 (from the main menu) lists its customer.
    <Fact>
    Public Sub A_checked_out_ticket_is_final_and_counts_in_the_customers_trends()
        Dim 客户 As New List(Of String)
        Dim oid = 结账P2(Sub(pago) pago.OK_Button.PerformClick(),
                       Sub(f) If TypeOf f IsNot FormCustomerConsumerTrends Then f.Close(),
                       之后:=Sub(sale, cnn)
                                Application.OpenForms.OfType(Of FormMainMenu)().First().客户消费趋势ToolStripMenuItem.PerformClick()
                                Dim 趋势 = Application.OpenForms.OfType(Of FormCustomerConsumerTrends)().First()
                                趋势.ButtonOrderMonthF.PerformClick()
                                客户.AddRange(趋势.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("客户").Value.ToString()))
                                趋势.Close()
                            End Sub)

        Assert.Equal("1", 读("SELECT Final FROM Orders WHERE OrderID = " & oid).ToString())
        Assert.Contains("默认客户", 客户)
    End Sub

    ' A ticket checked out with "No pagado" is a debt with no cash taken.
    <Fact>
    Public Sub An_unpaid_ticket_stores_no_cash()
        Dim oid = 结账P2(Sub(pago)
                           pago.CheckBoxNopay.Checked = True
                           pago.OK_Button.PerformClick()
                       End Sub)

        Assert.Equal("已结账", 读("SELECT Status FROM Orders WHERE OrderID = " & oid))
        Assert.Equal(0D, CDec(读("SELECT Receivd FROM Orders WHERE OrderID = " & oid)))
        Assert.Equal(0D, CDec(读("SELECT Cash FROM Orders WHERE OrderID = " & oid)))
    End Sub

    ' Cash below the amount due shows FormPay's message and keeps the payment open; the cash
    ' then typed to cover it pays the ticket.
    <Fact>
    Public Sub Cash_below_the_amount_due_shows_a_message_and_keeps_the_payment_open()
        Dim 步 = 0
        Dim 消息 = 0
        Dim oid = 结账P2(Sub(pago)
                           If 步 = 0 Then
                               步 = 1
                               pago.TextBoxPay.Text = "1"
                               ' Clicked after this tick: the message box it opens is answered by the next ones.
                               pago.BeginInvoke(New MethodInvoker(AddressOf pago.OK_Button.PerformClick))
                           ElseIf 步 = 1 AndAlso 消息 > 0 Then
                               步 = 2
                               pago.TextBoxPay.Text = "5"
                               pago.OK_Button.PerformClick()
                           End If
                       End Sub,
                       Sub(f)
                           If f.GetType().Name = "MessageBoxForm" Then 消息 += 1
                           f.Close()
                       End Sub)

        Assert.Equal(1, 消息)
        Assert.Equal("已结账", 读("SELECT Status FROM Orders WHERE OrderID = " & oid))
        Assert.Equal(2.5D, CDec(读("SELECT Cash FROM Orders WHERE OrderID = " & oid)))
    End Sub

    ' A code not found opens the product list with it; a search typed there and the product
    ' picked put that product's line on the ticket.
    <Fact>
    Public Sub A_code_not_found_opens_the_list_and_the_product_picked_there_goes_on_the_ticket()
        Dim 查找 As String = Nothing
        在销售界面(Sub(f)
                   Dim p = TryCast(f, FormProduct)
                   If p Is Nothing Then f.Close() : Return
                   查找 = p.TextBoxFind.Text
                   p.TextBoxFind.Text = "Lec"
                   p.ButtonFind.PerformClick()
                   p.使用ToolStripMenuItem.PerformClick()
               End Sub,
               Sub(sale, cnn)
                   Dim g = sale.Order_DetailsDataGridView

                   输入(sale, "UserCode_Orders", -1, "ZZZ")
                   g.CurrentCell = g("Quantity_Orders", 0)

                   Assert.Equal("ZZZ", 查找)
                   Assert.Equal("P2", g("UserCode_Orders", 0).Value)
                   Assert.Equal("Leche", g("ProductName_Orders", 0).Value)
                   Assert.Equal(2.5D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
               End Sub)
    End Sub

    ' Esc closes the list without a pick; the ticket stays without a line and takes the next code.
    <Fact>
    Public Sub Esc_closes_the_list_and_the_ticket_takes_the_next_code()
        在销售界面(Sub(f)
                   If TypeOf f Is FormProduct Then f.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Escape)}) Else f.Close()
               End Sub,
               Sub(sale, cnn)
                   输入(sale, "UserCode_Orders", -1, "ZZZ")
                   Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(x) TypeOf x Is FormProduct AndAlso x.Visible))

                   输入(sale, Nothing, 0, "P1")

                   Assert.Equal("Agua", sale.Order_DetailsDataGridView("ProductName_Orders", 0).Value)
                   Assert.Equal(1D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
               End Sub)
    End Sub

    ' On a ticket of two products, a quantity typed over and a line discount recompute the
    ' amount due and the tax.
    <Fact>
    Public Sub A_changed_quantity_and_a_line_discount_recompute_the_totals_and_the_tax()
        在销售界面(Sub(f) f.Close(),
                 Sub(sale, cnn)
                     输入(sale, "UserCode_Orders", -1, "P1")
                     输入(sale, "UserCode_Orders", -1, "P2")

                     输入(sale, "Quantity_Orders", 0, "3")
                     输入(sale, "Discount_Orders", 1, "10")

                     ' 3 × 1.00 (21 % in it) + 2.50 less 10 % (10 % in it).
                     Assert.Equal(5.25D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
                     Assert.Equal(0.73D, Convert.ToDecimal(sale.TextBoxTax.Text))
                 End Sub)
    End Sub

    ' The 折上折 dialog shows the ticket's amount, and its 折上折 I comes off the amount due (of
    ' this ticket only).
    <Fact>
    Public Sub The_discount_on_top_dialog_shows_the_tickets_amount_and_its_discount_comes_off()
        Dim 单据金额 As String = Nothing
        在销售界面(Sub(f)
                   Dim d = TryCast(f, FormOrderDiscountPlus)
                   If d Is Nothing Then f.Close() : Return
                   单据金额 = d.Label单据金额.Text
                   d.InputNumber折上折I.numericUpDown1.Value = 10
                   d.OK_Button.PerformClick()
               End Sub,
               Sub(sale, cnn)
                   输入(sale, "UserCode_Orders", -1, "P1")
                   输入(sale, "UserCode_Orders", -1, "P2")

                   sale.Button折上折.PerformClick()

                   Assert.Equal(3.5D, Convert.ToDecimal(单据金额))
                   Assert.Equal(3.15D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
                   ' The next ticket starts without it.
                   sale.BindingNavigatorAddNewItem.PerformClick()
                   输入(sale, "UserCode_Orders", -1, "P1")
                   Assert.Equal(1D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
               End Sub)
    End Sub

    ' A code typed into the new row and left with Tab fills its line, as with Enter, and the click on the new row
    ' commits it (the line got no product, and the click ended the program: Column 'ProductID' does not allow nulls); a
    ' quantity typed there before any code and left with Tab is no line to commit: the click on the new row is refused.
    <Fact>
    Public Sub A_code_left_with_Tab_fills_its_line_and_a_line_that_cant_be_committed_keeps_the_sale()
        在销售界面(Sub(f) f.Close(),
                 Sub(sale, cnn)
                     Dim g = sale.Order_DetailsDataGridView
                     GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                     GridTypingTests.输入(g, "P1")
                     GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                     GridTypingTests.输入(g, "P2", Keys.Tab)
                     Application.DoEvents() ' the key's move is over
                     GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                     GridTypingTests.点击(g, "Quantity_Orders", g.NewRowIndex)
                     GridTypingTests.输入(g, "3", Keys.Tab)

                     GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)

                     Assert.True(sale.Visible)
                     Assert.Equal({"Agua", "Leche"}, sale.JalvitiaDataSet.Order_Details.Select(Function(x) x.ProductName).ToArray())
                     Assert.Equal(3.5D, Convert.ToDecimal(sale.SubtotalLabel1.Text))
                 End Sub)
    End Sub

    ' Two lines, a click on the first line's quantity and then on the new row's quantity, a quantity + Tab before any
    ' code: the program ended on the Tab (ArgumentOutOfRangeException from the sale's move to the line's code cell).
    <Fact>
    Public Sub A_quantity_typed_into_the_new_row_clicked_from_the_first_line_keeps_the_sale()
        在销售界面(Sub(f) f.Close(),
                 Sub(sale, cnn)
                     Dim g = sale.Order_DetailsDataGridView
                     GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                     GridTypingTests.输入(g, "P1")
                     GridTypingTests.输入(g, "P2")
                     GridTypingTests.点击(g, "Quantity_Orders", 0)
                     GridTypingTests.点击(g, "Quantity_Orders", g.NewRowIndex)

                     GridTypingTests.输入(g, "2", Keys.Tab)

                     Assert.True(sale.Visible)
                     Assert.Equal({"Agua", "Leche"}, sale.JalvitiaDataSet.Order_Details.Select(Function(x) x.ProductName).ToArray())
                 End Sub)
    End Sub

    ' A code with no product typed into the new row and left with Tab, Esc on the product list: the program ended
    ' (Column 'ProductID' does not allow nulls, from the Tab's move); the sale goes on and a code typed then fills the line.
    <Fact>
    Public Sub A_code_with_no_product_left_with_Tab_and_Esc_on_the_list_keeps_the_sale()
        在销售界面(Sub(f)
                   If TypeOf f Is FormProduct Then f.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Escape)}) Else f.Close()
               End Sub,
               Sub(sale, cnn)
                   Dim g = sale.Order_DetailsDataGridView
                   GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                   GridTypingTests.输入(g, "ZZZ", Keys.Tab)
                   Application.DoEvents()

                   GridTypingTests.点击(g, "UserCode_Orders", 0)
                   GridTypingTests.输入(g, "P1")

                   Assert.True(sale.Visible)
                   Assert.Equal({"Agua"}, sale.JalvitiaDataSet.Order_Details.Select(Function(x) x.ProductName).ToArray())
               End Sub)
    End Sub

    ' A quantity with no code ("3*") typed into the new row and Enter, with Todo1002 on: the leading-sign check on the
    ' empty code threw (ArgumentOutOfRangeException), the Enter went on and committed the line unfinished
    ' (NoNullAllowedException ended the program); the sale goes on.
    <Fact>
    Public Sub A_quantity_with_no_code_typed_with_Todo1002_keeps_the_sale()
        Dim s = Global.My.MySettings.Default
        Dim before = s.Todo1002
        在销售界面(Sub(f) f.Close(),
                 Sub(sale, cnn)
                     Dim g = sale.Order_DetailsDataGridView
                     s.Todo1002 = True
                     Try
                         GridTypingTests.点击(g, "UserCode_Orders", g.NewRowIndex)
                         GridTypingTests.输入(g, "3*")
                     Finally
                         s.Todo1002 = before
                     End Try
                     Assert.True(sale.Visible)
                 End Sub)
    End Sub
End Class
