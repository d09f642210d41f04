' Menu, toolbar and timer handlers of a sales-order form bound to the Orders and Order_Details
' tables of JalvitiaDataSet. Creating an order stores it at once through ClassOrders.NewOrder,
' rebinds the detail grid to it, and then a one-shot timer stamps and saves it. Hold, clear, load,
' edit and quote-print actions act on the status combo (index 0 being a new order) and reuse the
' navigator's save button. Product picks come back from FormProduct through the shared
' id_from_nemu and Rowid_from_nemu values and a timer. Ticket numbering chooses between a factura
' and an albaran number, and tax-type, factura and price-column toggles drive which grid columns
' and panels show.
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Microsoft.VisualBasic.Devices

Namespace tienda_Sql
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form


    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        ' Proceeds only while the detail grid is read-only; an editable grid means the order is
        ' already open for editing.
        If Order_DetailsDataGridView.ReadOnly = False Then Exit Sub
        If Authority_DelDB = True Then
            Dim sms As MsgBoxResult = MsgBox("你确定编辑这张单据吗？", MsgBoxStyle.YesNo, "编辑单据")
            If sms = MsgBoxResult.Yes Then
                ' Reopening resets the status to index 0 and zeroes the final amount, then undoes
                ' this order's effect on the customer record and on stock, appending each step's
                ' outcome to OrderPastEdit-OrderLog.txt under AppPath.
                StatusComboBox.SelectedIndex = 0
                FinalTextBox.Text = 0
                Try
                    If Not My.Settings.FacturaNoStock Then
                        ' The customer form is shown before find(1) and save() and closed
                        ' afterwards; any exception in this block skips the save and logs ERR1
                        ' instead.
                        FormOrdersCustomer.Show()
                        FormOrdersCustomer.find(1)
                        Try
                            ' Takes this order's subtotal off the customer's running consumption;
                            ' if the customer field does not parse (for example blank), it is set
                            ' to the subtotal instead, and an unparsable subtotal makes the
                            ' fallback throw to the outer Catch.
                            FormOrdersCustomer.ConsumerOnOrderTextBox.Text = CDec(FormOrdersCustomer.ConsumerOnOrderTextBox.Text) - CDec(SubtotalLabel1.Text)
                        Catch ex As Exception
                            FormOrdersCustomer.ConsumerOnOrderTextBox.Text = CDec(SubtotalLabel1.Text)
                        End Try
                        Try
                            FormOrdersCustomer.PrepaidTextBox.Text = CDec(FormOrdersCustomer.PrepaidTextBox.Text) - CDec(ReceivdTextBox.Text)
                        Catch ex As Exception
                            Dim prepaid As Decimal
                            Dim received As Decimal
                            ' The fallback rewrites the prepaid amount only when it parses or is
                            ' blank (blank counts as 0); the received amount counts as 0 if it
                            ' does not parse, so blank prepaid with "20" received gives -20, while
                            ' text like "abc" is left as it is.
                            If Decimal.TryParse(FormOrdersCustomer.PrepaidTextBox.Text, prepaid) OrElse FormOrdersCustomer.PrepaidTextBox.Text.Trim() = "" Then
                                Decimal.TryParse(ReceivdTextBox.Text, received)
                                FormOrdersCustomer.PrepaidTextBox.Text = prepaid - received
                            End If
                        End Try
                        FormOrdersCustomer.save()
                        FormOrdersCustomer.Close()
                        My.Computer.FileSystem.WriteAllText(AppPath & "\OrderPastEdit-OrderLog.txt", Now & "1  客户消费统计[-]Ok" & vbCrLf, True)
                    End If
                Catch
                    My.Computer.FileSystem.WriteAllText(AppPath & "\OrderPastEdit-OrderLog.txt", Now & "ERR1  客户消费统计[-] Err" & vbCrLf, True)
                End Try
                Try
                    If Not My.Settings.FacturaNoStock Then
                        FormModifyStock.Show()
                        ' Stock reversal runs as its own step, so a failed customer update does
                        ' not stop it.
                        FormModifyStock.Orders_PtotalWii_menos_s2(OrderIDTextBox.Text)
                        My.Computer.FileSystem.WriteAllText(AppPath & "\OrderPastEdit-OrderLog.txt", Now & "2  FormModifyStock[+] Ok" & vbCrLf, True)
                    End If
                Catch
                    My.Computer.FileSystem.WriteAllText(AppPath & "\OrderPastEdit-OrderLog.txt", Now & "ERR2  FormModifyStock[+] Err" & vbCrLf, True)
                End Try
            End If
        Else
            MsgBox("请使用有编辑单据权限可用户登录系统在进行操作")
        End If
    End Sub

    ''' <summary>
    ''' Picks factura or albaran numbering for the current ticket by comparing the configured
    ''' INVOICE_PERCENT with today's share of factura totals.
    ''' </summary>
    Private Sub PrintAuto22(ByVal Print As Boolean)
        Try

            Dim dates As Date = Now
            Dim datex As String = CStr(dates.Date)
            Dim Subtotal As Single = SubtotalLabel1.Text
            Dim percent As Single = CSng(My.Settings.INVOICE_PERCENT)

            ' Any card amount, a 100 percent setting, a checked factura box on FormPay or a
            ' visible tax panel forces a factura. Or evaluates every operand, so non-numeric VISA
            ' text throws and the outer empty Catch ends the method with no number assigned.
            If TextBoxVISA.Text > 0 Or percent = 100 Or FormPay.CheckBoxFac.Checked Or PanelTax.Visible Then
                PrintTicket(True, False, True)
                Exit Sub

            End If

            Dim TSubNo As Single
            Try

                ' Both queries take today's date as start and end; a failing or null result counts
                ' as 0.
                TSubNo = CSng(Order_Subtotals_MonthTableAdapter.ScalarQuery(CDate(datex), CDate(datex)))
            Catch ex As Exception
                TSubNo = 0
            End Try


            Dim TSubFac As Single
            Try

                TSubFac = CSng(Order_Subtotals_MonthTableAdapter.ScalarQuery2Dates_Fac(CDate(datex), CDate(datex)))
            Catch ex As Exception
                TSubFac = 0
            End Try

            Dim PercentDay As Integer = 0
            Try
                ' Example: TSubNo 1000 and TSubFac 250 give PercentDay 25. When both are 0, 0/0 is
                ' NaN and CInt throws, so the Catch sets 0. When TSubFac exceeds TSubNo the share
                ' is also taken as 0.
                If TSubNo >= TSubFac Then
                    PercentDay = CInt((TSubFac / TSubNo) * 100)
                Else
                    PercentDay = 0
                End If
            Catch ex As Exception
                PercentDay = 0
            End Try

            ' With INVOICE_PERCENT 30 and PercentDay 25 the ticket gets a factura number; at
            ' PercentDay 40 it gets an albaran number, which keeps the day's factura share near
            ' the setting.
            If percent > PercentDay Then
                PrintTicket(True, False, True)
            Else
                PrintTicket(False, True, True)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only assigns a number and prints nothing. An existing factura number is kept, and an albaran
    ''' number is given only when neither number is set yet.
    ''' </summary>
    Private Sub PrintTicket(ByVal PrintFactura As Boolean, ByVal PrintAlbalan As Boolean, ByVal Print As Boolean)
        Try

            If PrintFactura = True And FacturaIDTextBox.Text = "" Then
                Try
                    ' Applies the default tax type before numbering, which through
                    ' TaxTypeComboBox_SelectedIndexChanged shows or hides the tax columns and
                    ' recalculates tax.
                    TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
                    FacturaIDTextBox.Text = CInt(OrdersTableAdapter.ScalarQueryFacturaID)

                Catch ex As Exception
                    ' When the next-number query fails or returns null, numbering restarts at 1.
                    FacturaIDTextBox.Text = 1
                End Try
            Else
                If PrintAlbalan = True And AlbaranIDTextBox.Text = "" And FacturaIDTextBox.Text = "" Then
                    Try
                        AlbaranIDTextBox.Text = CInt(OrdersTableAdapter.ScalarQueryAlbaranID)
                    Catch ex As Exception
                        AlbaranIDTextBox.Text = 1
                    End Try
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("发票号码／订单号码控制 " & ex.Message)
        End Try
    End Sub

    Private Sub Order_DetailsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonMenu.Click
        Try
            ' Remembers the selected detail row (0 if the grid has no current row) for
            ' FormProduct, which is opened modally and told which order form called it.
            Rowid_from_nemu = Order_DetailsDataGridView.CurrentRow.Index
        Catch ex As Exception
            Rowid_from_nemu = 0
        End Try


        FormProduct.Orders_Format = "FormOrders_Style2"
        FormProduct.ShowDialog()
        FormProduct.Close()
    End Sub

    Private Sub TimerUserCodeFromProduct_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerUserCodeFromProduct.Tick
        ' Disabled first so each enabling yields exactly one write of the picked product code.
        TimerUserCodeFromProduct.Enabled = False

        Try
            ' An empty code means nothing was picked. A Nothing value makes Length throw, which
            ' goes to the Catch below.
            If id_from_nemu.Length = 0 Then
                Exit Sub
            End If


            ' When the current row is the grid's last row (including the case of a single row), a
            ' row is added through the add button first and the code goes into the row then
            ' current; otherwise it overwrites the current row's code.
            If Order_DetailsDataGridView.CurrentRow.Index = 0 And Order_DetailsDataGridView.RowCount = 1 Then
                ToolStripButtonOrder_DetailsAdd.PerformClick()
                Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
            Else

                If Order_DetailsDataGridView.CurrentRow.Index = Order_DetailsDataGridView.RowCount - 1 Then
                    ToolStripButtonOrder_DetailsAdd.PerformClick()
                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                Else
                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value = id_from_nemu
                End If

            End If

        Catch eq As Exception
            Try
                ' Fallback for any failure above, such as no current row: add a row and write the
                ' code into row 0, ignoring further errors.
                ToolStripButtonOrder_DetailsAdd.PerformClick()
                Order_DetailsDataGridView.Rows(0).Cells("UserCode_Orders").Value = id_from_nemu
            Catch ex As Exception

            End Try


        End Try

        Order_DetailsDataGridView.Focus()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            ' The new ticket is opened stored, its grid showing the details' table itself (as FormOrdersSimple).
            Dim OrderID As Integer = ClassOrders.NewOrder("", "服务中", "", Nothing)
            Order_DetailsDataGridView.DataSource = Nothing
            Me.OrdersTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Orders, OrderID)
            Me.Order_DetailsTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Order_Details, OrderID)
            ' New detail rows default to this OrderID, so lines typed into the grid belong to the
            ' new order without setting the key by hand.
            JalvitiaDataSet.Order_Details.OrderIDColumn.DefaultValue = OrderID
            Order_DetailsBindingSource.DataSource = JalvitiaDataSet.Order_Details
            Order_DetailsDataGridView.DataSource = Order_DetailsBindingSource
        Catch ex As Exception
        End Try

        ' Stamping and saving are deferred to Timer1 so they run after this click handler has
        ' returned.
        Timer1.Enabled = True
        CheckBoxFac.Checked = False
        TextBoxRemark.Visible = False
        Try
            ' A failure to send the closing text through SendSerialData2 is ignored so it cannot
            ' block a new order.
            SendSerialData2("GRACIAS POR SU VISITA!" & CRLF & "SIGUIENTE,POR FAVOR!")
        Catch
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' One-shot: sets the status to index 0 and today's date, saves the order row, then places
        ' the cursor on column 0 of the last detail row and sends a Down key to the focused grid.
        Timer1.Enabled = False
        StatusComboBox.SelectedIndex = 0  ''----新订单

        OrderDateLabel1.Text = Now.Date

        Save_main()

        Order_DetailsDataGridView.Focus()
        Try
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView.Item(0, Order_DetailsDataGridView.RowCount - 1)
        Catch er As Exception

        End Try

        SendKeys.Send("{Down}")
    End Sub

    ''' <summary>
    ''' A failed save is shown as the order's save shows it, so the user knows the order was not
    ''' stored.
    ''' </summary>
    Private Sub Save_main()
        Try

            ' Validate commits the focused control's pending value and EndEdit pushes it into the
            ' Orders table before Update writes it; only the Orders table is saved here, not
            ' Order_Details.
            Me.Validate()
            Me.OrdersBindingSource.EndEdit()
            Me.OrdersTableAdapter.Update(Me.JalvitiaDataSet.Orders)
        Catch ex As Exception
            MsgBox("保存单子 失败 ,请在挂单界面调单 单号：" & OrderIDTextBox.Text & vbLf & vbCr & ex.Source & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
        End Try
    End Sub


    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' Holding is allowed only for status index 0. The typed mark is appended to the remark,
        ' and a cancelled InputBox adds an empty string, leaving it unchanged.
        If StatusComboBox.SelectedIndex = 0 Then
            TextBoxRemark.Visible = True
            TextBoxRemark.Text = TextBoxRemark.Text & InputBox("请输入记号或者客户名字以方便调单。如不需要，直接按Intro即可。", "挂单操作")
            OrdersBindingNavigatorSaveItem.PerformClick()
            Dim sms As MsgBoxResult = MsgBox("建立新单据吗?", MsgBoxStyle.YesNo, "销售")
            If sms = MsgBoxResult.Yes Then
                Me.BindingNavigatorAddNewItem.PerformClick()
            End If
        End If
    End Sub

    Private Sub LoadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadToolStripMenuItem.Click
        ' The current order is saved before another one is loaded.
        OrdersBindingNavigatorSaveItem.PerformClick()
        Try
            If My.Settings.Language = "es-ES" Then
                ' A failed assignment of the input (for example blank text) leaves 0, which opens
                ' the list. The Spanish prompt names 000, which lands in the 0 branch, while the
                ' Chinese prompt names 999.
                Load_OrderID = InputBox("entre codico de venta p purse Intro. O entre 000 para abria historia de venta", "historia de venta")
            Else

                Load_OrderID = InputBox("请输入流水号。如不需要，直接按Intro即可。如果要打开经营记录，请输入 999 ", "流水号")
            End If

        Catch
            Load_OrderID = 0
        End Try

        If Load_OrderID = 999 Then
            ' 999 opens the order list modally with status index 0; 0 opens it with status index 1
            ' and afterwards reloads whatever Load_OrderID then holds.
            FormOrdersList.mode = True
            FormOrdersList.StatusComboBox.SelectedIndex = 0
            FormOrdersList.ShowDialog()
            FormOrdersList.Close()
            Exit Sub
        End If
        If Load_OrderID = 0 Then
            FormOrdersList.mode = True
            FormOrdersList.StatusComboBox.SelectedIndex = 1
            FormOrdersList.ShowDialog()
            FormOrdersList.Close()
            Me.OrdersTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Orders, Load_OrderID)
            Me.Order_DetailsTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Order_Details, Load_OrderID)
            Exit Sub
        End If

        ' Any other number loads that order and its details directly.
        Me.OrdersTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Orders, Load_OrderID)
        Me.Order_DetailsTableAdapter.FillByOrderID(Me.JalvitiaDataSet.Order_Details, Load_OrderID)

    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearToolStripMenuItem.Click
        ' Only an order with status index 0 can be voided: status becomes index 3, the final
        ' amount 0, and the order row is saved.
        If StatusComboBox.SelectedIndex = 0 Then

            StatusComboBox.SelectedIndex = 3

            FinalTextBox.Text = 0

            Save_main()

            Dim sms As MsgBoxResult = MsgBox("建立新单据吗?", MsgBoxStyle.YesNo, "销售")
            If sms = MsgBoxResult.Yes Then
                Me.BindingNavigatorAddNewItem.PerformClick()
            End If
        End If
    End Sub

    Private Sub ProductsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick

    End Sub

    Private Sub ProductsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles ProductsDataGridView.CellFormatting
        ' Colours the stock cell pink, including when selected, once stock is at or below the
        ' reorder level; for example level 5 with stock 5 turns pink, stock 6 does not. Null or
        ' missing values throw and leave the default style.
        If e.ColumnIndex = ProductsDataGridView.Columns("UnitsInStock").Index OrElse e.ColumnIndex = ProductsDataGridView.Columns("UnitsInStock").Index Then
            Try
                If ProductsDataGridView.Rows(e.RowIndex).Cells("ReorderLevel").Value >= ProductsDataGridView.Rows(e.RowIndex).Cells("UnitsInStock").Value Then

                    e.CellStyle.BackColor = Color.Pink
                    e.CellStyle.SelectionBackColor = Color.Pink
                    e.CellStyle.SelectionForeColor = Color.Black

                End If
            Catch
            End Try
        End If
    End Sub

    Private Sub 价格单ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 价格单ToolStripMenuItem.Click
        价格单ToolStripMenuItem.Checked = Not 价格单ToolStripMenuItem.Checked

        Try
            ' The products grid column is set inside Try, but the two detail grid columns are not,
            ' so a missing column there raises to the caller.
            ProductsDataGridView.Columns("PricePurchase").Visible = 价格单ToolStripMenuItem.Checked

        Catch
        End Try
        Order_DetailsDataGridView.Columns("PricePurchase_Orders").Visible = 价格单ToolStripMenuItem.Checked
        Order_DetailsDataGridView.Columns("Profits").Visible = 价格单ToolStripMenuItem.Checked

        ' PanelHide is shown whenever purchase prices and profit are hidden.
        PanelHide.Visible = Not 价格单ToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' The A4 and Chinese-ticket options exclude each other: clicking one clears the other and
    ''' toggles itself, so both may end unchecked. Both values are saved to settings at once.
    ''' </summary>
    Private Sub 打印大票ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 打印大票ToolStripMenuItem.Click
        打印中文小票ToolStripMenuItem.Checked = False
        My.Settings.TicketChn = 打印中文小票ToolStripMenuItem.Checked
        打印大票ToolStripMenuItem.Checked = Not 打印大票ToolStripMenuItem.Checked
        My.Settings.PrnA4 = 打印大票ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 打印中文小票ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 打印中文小票ToolStripMenuItem.Click
        打印大票ToolStripMenuItem.Checked = False
        My.Settings.PrnA4 = 打印大票ToolStripMenuItem.Checked
        打印中文小票ToolStripMenuItem.Checked = Not 打印中文小票ToolStripMenuItem.Checked
        My.Settings.TicketChn = 打印中文小票ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub TaxTypeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TaxTypeComboBox.SelectedIndexChanged
        ' Tax indices 0, 3 and 4 hide all tax UI and uncheck attach-tax; unchecking fires
        ' CheckBoxAttachTax_CheckedChanged, so tax_Ptotal can run twice.
        If TaxTypeComboBox.SelectedIndex = (0) Or TaxTypeComboBox.SelectedIndex = (3) Or TaxTypeComboBox.SelectedIndex = (4) Then
            PanelTax.Visible = False
            CheckBoxAttachTax.Enabled = False
            CheckBoxAttachTax.Checked = False
            Order_DetailsDataGridView.Columns("Tax").Visible = False
            ProductsDataGridView.Columns("Tax888").Visible = False
        Else
            PanelTax.Visible = True
            CheckBoxAttachTax.Enabled = True
            Order_DetailsDataGridView.Columns("Tax").Visible = True
            ProductsDataGridView.Columns("Tax888").Visible = True
        End If

        tax_Ptotal()

    End Sub

    Private Sub CheckBoxAttachTax_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxAttachTax.CheckedChanged
        tax_Ptotal()
    End Sub

    Private Sub CheckBoxFac_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxFac.CheckedChanged
        If CheckBoxFac.Checked = True Then
            ' Checking the factura box applies Tax_Type, and unchecking applies index 0, which
            ' hides the tax UI through TaxTypeComboBox_SelectedIndexChanged.
            TaxTypeComboBox.SelectedIndex = Tax_Type
        Else
            TaxTypeComboBox.SelectedIndex = 0
        End If
    End Sub

    Private Sub 备注ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 备注ToolStripMenuItem.Click
        TextBoxRemark.Visible = Not TextBoxRemark.Visible
        TextBoxRemark.Focus()
    End Sub

    Private Sub TestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestToolStripMenuItem.Click
        ' Sets status index 2 and saves the order through the navigator's save button.
        StatusComboBox.SelectedIndex = 2
        OrdersBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub 使用价格2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 使用价格2ToolStripMenuItem.Click
        使用价格2ToolStripMenuItem.Checked = Not 使用价格2ToolStripMenuItem.Checked
    End Sub

    Private Sub 打印报价单ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 打印报价单ToolStripMenuItem.Click
        ' A new order (status 0) is saved first and printed only if print_ok is set after the
        ' save; other orders print as they are. Layout order: A4 (new or old form), then Chinese
        ' ticket, then PrnDay.
        If StatusComboBox.SelectedIndex = 0 Then
            OrdersBindingNavigatorSaveItem.PerformClick()
            If print_ok = True Then
                Try
                    ' The form is disabled while printing and re-enabled at the end; in this
                    ' branch print errors are swallowed so re-enabling still happens.
                    Me.Enabled = False
                    If My.Settings.PrnA4 = True Then
                        If My.Settings.OrderFormatNewA4 = True Then
                            Dim f As New FormOrdersA4_2
                            f.Show()
                            f.OrdersA4_2(OrderIDTextBox.Text)

                        Else
                            Dim f As New FormOrdersA4
                            f.OrderID = OrderIDTextBox.Text
                            f.Show()
                        End If

                    ElseIf My.Settings.TicketChn = True Then
                        PrnDayChn()
                    Else
                        PrnDay()
                    End If

                Catch
                End Try
            End If
        Else
            Me.Enabled = False
            If My.Settings.PrnA4 = True Then
                If My.Settings.OrderFormatNewA4 = True Then
                    Dim f As New FormOrdersA4_2
                    f.Show()
                    f.OrdersA4_2(OrderIDTextBox.Text)

                Else
                    Dim f As New FormOrdersA4
                    f.OrderID = OrderIDTextBox.Text
                    f.Show()
                End If

            Else

                If My.Settings.TicketChn = True Then
                    PrnDayChn()
                Else
                    PrnDay()
                End If
            End If
        End If

        Me.Enabled = True
    End Sub

    Private Sub OrderIDTextBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrderIDTextBox.Click

    End Sub

    Private Sub OrderIDTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles OrderIDTextBox.TextChanged
        ' Each time a different order is shown, factura mode follows whether it has a factura
        ' number; checking the box also sets the tax type through its handler.
        If FacturaIDTextBox.Text <> "" Then
            PanelTax.Visible = True
            CheckBoxFac.Checked = True
        Else
            CheckBoxFac.Checked = False
            PanelTax.Visible = False
        End If
    End Sub

    Private Sub 打印ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FacturaIDTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FacturaIDTextBox.TextChanged

    End Sub

    Private Sub CustomerIDLabel1_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ToolStripButtonDiscunt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonDiscunt.Click
        ' A whole-ticket discount is allowed only when DtoOneTicket is set.
        If My.Settings.DtoOneTicket Then
            Try
                Dim dto As Integer
                If My.Settings.Language = "es-ES" Then
                    ' Assigning the text to an Integer throws on non-numeric input or Cancel, so
                    ' those cases show the same 0–100 error as out-of-range values.
                    dto = InputBox("Entre discuento %", "discuento%", "0")
                Else
                    dto = InputBox("请输入折扣%", "折扣%", "0")
                End If
                If dto < 0 Or dto > 100 Then Throw New ArgumentOutOfRangeException("dto")

                ' Writes the percentage to every row except the grid's last one; with 3 rows, rows
                ' 0 and 1 are updated.
                For x As Integer = 0 To Order_DetailsDataGridView.RowCount - 2
                    Order_DetailsDataGridView.Rows(x).Cells("Discount_Orders").Value = dto
                Next
            Catch ex As Exception
                If My.Settings.Language = "es-ES" Then
                    MsgBox("Error!(0 a 100).")
                Else
                    MsgBox("错误，只能输入整数 0-100")
                End If

            End Try

            Exit Sub
        End If
        If My.Settings.Language = "es-ES" Then
            MsgBox("Discuento Esta Prohibido!")
        Else
            MsgBox("整但折扣功能被管理员禁用")
        End If

    End Sub


    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 删除ToolStripMenuItem.Click

    End Sub

End Class

End Namespace
