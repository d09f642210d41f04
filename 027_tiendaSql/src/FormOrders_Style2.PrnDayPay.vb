' Builds the text of a sale receipt for the open order and hands it to FormTicketHead.PrintTicket,
' and handles the order grid and its toolbar. PrnDay takes its line width from
' My.Settings.PrnOneLineWords and derives every column and padding from it. The item lines come
' either from FormTicket or from the rows of the details grid, and the payment lines come from the
' boxes on FormPay. The print button fills FormPay from the current totals and, on OK, saves the
' order, checks it out and starts a new one. The key, status and data-error handlers keep the
' grid's editing state, the product preview and the totals in step.
Imports System
Imports AxOposPOSPrinter_1_9_Lib
Imports AxOposCashDrawer_1_9_Lib

Namespace tienda_Sql
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    Private Sub PrnDay()

        Dim Ticket As String
        Dim Divider As String
        Dim Divider2 As String
        Dim Escape As String
        ' True when an invoice number is present. It adds the customer remark block at the top,
        ' puts the invoice number in the footer and is passed on to PrintTicket.
        Dim Bonifico As Boolean = False
        Dim DoPrint As Boolean

        Dim Lang As String
        Dim val1 As String

        Try
            If FacturaIDTextBox.Text <> "" Then
                Bonifico = True
            End If
        Catch ex As Exception

        End Try

        ' These Spanish labels are the defaults. A PrintTicketLang1 setting of "1" replaces
        ' several of them with French text. A failure while reading the setting keeps the defaults
        ' and shows a message.
        Dim kitprint_customer As String = "Entraga"
        Dim kitprint_visa As String = "Visa"
        Dim kitprint_other As String = "Pagar a Vale"
        Dim kitprint_transfer As String = "Transferir a Vale"
        Dim kitprint_chang As String = "Cambio"

        Dim kitprint_label_date As String = "Fecha"
        Dim kitprint_label_orderid As String = "  No."
        Dim kitprint_label_factura As String = "Num.Factura"
        Dim kitprint_label_vale As String = "Num.Vale"
        Dim kitprint_label_total As String = "Total"
        Dim kitprint_label_base As String = "Base"
        Dim kitprint_label_iva As String = "IVA Impuesto"
        Dim kitprint_label_table As String = "Tel/Tabla"

        Try
            Lang = My.Settings.PrintTicketLang1
            If Lang = CStr(1) Then

                kitprint_customer = "Cash"
                kitprint_visa = "Visa"
                kitprint_other = "Bon"
                kitprint_chang = "Changer"

                kitprint_label_date = "Date"
                kitprint_label_orderid = "Commande"
                kitprint_label_factura = "Facture"
                kitprint_label_vale = "Bon"
                kitprint_label_total = "Ttc"
                kitprint_label_base = "Dont HT"
                kitprint_label_iva = "Dont TVA 19.60%"
                kitprint_label_table = "Tel/Table"
            End If
        Catch ex As Exception
            MsgBox("Select Lang Err" & ex.Message)
        End Try

        DoPrint = True
        ' Printer line width in characters. Every divider, column and gap below is computed from
        ' it, so a width that is too small makes a PadRight or Remove throw.
        Dim MYNUM As Integer = CInt(My.Settings.PrnOneLineWords)
        Ticket = ""

        Divider = vbNewLine
        Escape = Chr(27)
        If Bonifico = True Then
            Try
                If TextBoxRemark.Text.Length > 0 Then
                    Ticket = Ticket & "Cliente:" & Divider & TextBoxRemark.Text & Divider
                End If
            Catch ex As Exception
            End Try
        End If


        Divider2 = ""
        ' Dashed divider one full line wide, printed under the header and under the items.
        Divider2 = Divider2.PadRight(MYNUM, "-")

        val1 = ""
        val1 = val1.PadRight(MYNUM, "=")


        Try
            Dim dspace As Integer
            ' Width left for the description after the quantity, price and amount columns. With a
            ' 42-column line this is 42 - 20 = 22 characters.
            dspace = (MYNUM - 5 - 5 - 3 - 6 - 1)

            Dim val4Head As String = "Can. Pre.  Descripcion"


            ' Pads the header so that "Suma" ends at the last column. At 42 columns the header
            ' becomes 38 characters, plus 4 for "Suma".
            val4Head = val4Head.PadRight(MYNUM - 4, " ")

            Ticket = Ticket & val4Head & "Suma" & Divider

            Ticket = Ticket & Divider2 & Divider

            Try
                ' With TicketNew set, FormTicket builds the item lines itself. Its TicketNew text
                ' must be read before the form is closed.
                If My.Settings.TicketNew = True Then
                    FormTicket.Show()
                    FormTicket.PrintTicket(OrderIDTextBox.Text)
                    Ticket = Ticket & FormTicket.TicketNew
                    FormTicket.Close()
                Else
                    Dim ii As Integer
                    ' Stops at RowCount - 2, which leaves out the grid's last row, the new-row
                    ' entry.
                    For ii = 0 To Order_DetailsDataGridView.RowCount - 2
                        Try
                            Dim val3 As String = Order_DetailsDataGridView.Rows(ii).Cells("ProductName_Orders").Value.ToString
                            Dim val4 As String
                            val4 = Order_DetailsDataGridView.Rows(ii).Cells("Quantity_Orders").Value.ToString
                            Dim val5, val5_1 As String

                            val5 = FormatNumber_BuyDiamelBits(Order_DetailsDataGridView.Rows(ii).Cells("UnitPrice_Orders").Value.ToString)
                            val5_1 = val5
                            Dim val5Dbl As Double = Order_DetailsDataGridView.Rows(ii).Cells("UnitPrice_Orders").Value
                            Dim val6, val7 As String
                            val6 = FormatNumber_BuyDiamelBits(Order_DetailsDataGridView.Rows(ii).Cells("Subtotal_Orders").Value.ToString)
                            val7 = FormatNumber_BuyDiamelBits(Order_DetailsDataGridView.Rows(ii).Cells("Discount_Orders").Value.ToString)

                            ' Cuts the description to exactly dspace characters or pads it to that
                            ' width, so the amount column lines up.
                            If Len(val3) > dspace Then
                                val3 = val3.Remove(dspace, Len(val3) - dspace)
                            Else
                                val3 = val3.PadRight(dspace, " ")
                            End If

                            ' A discount replaces the description's last 6 characters. For
                            ' example, a discount of "10.00" loses its last 3 characters and gives
                            ' " -10%", so that line ends up one character shorter.
                            If val7 <> 0 Then
                                val3 = val3.Remove(val3.Length - 6, 6) & " -" & val7.Remove(val7.Length - 3, 3) & "%"
                            End If

                            ' val5 now holds the row subtotal, right-aligned in 7 columns. The
                            ' unit price was kept in val5_1 before this.
                            val5 = val6.PadLeft(7, " ")

                            ' The quantity is printed as a whole number unless TicketCantDemil is
                            ' set, in which case it has two decimals. The last argument turns off
                            ' digit grouping.
                            If My.Settings.TicketCantDemil = False Then
                                val4 = FormatNumber(val4, 0, TriState.UseDefault, TriState.UseDefault, TriState.False)
                            Else
                                val4 = FormatNumber(val4, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
                            End If

                            ' Builds a quantity-by-price column such as "2x1.50", padded to 11
                            ' characters. PadRight does not cut a longer value, so a long one
                            ' pushes the rest of the line right.
                            val4 = val4 & "x" & val5_1
                            val4 = val4.PadRight(11, " ")

                            ' Echoes the line to the console only; it is not added to the ticket.
                            Console.WriteLine(val3 & "   " & val5)

                            ' At 42 columns a line is 11 + 22 + 1 + 7 = 41 characters, and Divider
                            ' ends it.
                            Ticket = Ticket & val4 & val3 & " " & val5 & Divider
                        Catch ex As Exception
                            ' A row whose cells fail to read or format is left off, and the loop
                            ' continues with the next row.
                            Continue For
                        End Try
                    Next
                End If
            Catch ex As Exception
                MsgBox("Ticket Details")

            End Try

            Ticket = Ticket & Divider2 & Divider

            Try
                Dim vis As String

                vis = "Total     " & SubtotalLabel1.Text
                ' Pads the total on the left to half the line width.
                vis = vis.PadLeft(MYNUM / 2, " ")
                ' OPOS escape sequences: |N resets to normal print, |2C prints double-wide, and
                ' |bC prints bold for the total line.
                Ticket = Ticket & Escape & "|N" & Escape & "|2C" & Escape & "|bC" & vis & Divider
            Catch ex As Exception
                MsgBox("Ticket Total")

            End Try

            ' Cleared so that each PadRight below builds a gap of spaces only.
            Divider2 = ""
            Try
                Dim val11 As String
                ' Gap before the card amount. For a 42-column line and a subtotal of "12.50" it is
                ' 42 - 5 - 5 - 18 = 14 spaces.
                val11 = Divider2.PadRight(MYNUM - Len("Total") - Len(SubtotalLabel1.Text) - 18, " ")
                ' The payment lines are printed only when FormPay's cash box is not empty. Any
                ' failure in this block skips the rest of the payment lines but not the footer.
                If FormPay.TextBoxPay.Text <> "" Then

                    ' The card and voucher boxes are read as FormPay reads them: empty or
                    ' non-numeric text counts as 0 and prints no line.
                    If FormPay.金额(TextBoxVISA) <> 0 Then
                        Ticket = Ticket & Escape & "|N" & Escape & "|2rC" & "                " & "VISA" & val11 & FormatNumber_BuyDiamelBits(TextBoxVISA.Text) & Divider
                    End If

                    If FormPay.金额(TextBoxOthers) <> 0 Then
                        Dim val31 As String
                        ' Each gap subtracts the label and the formatted amount from the line
                        ' width, and keeps the same 18-column indent as the card line.
                        val31 = Divider2.PadRight(MYNUM - Len(kitprint_other) - Len(FormatNumber_BuyDiamelBits(FormPay.TextBoxOthers.Text)) - 18, " ")
                        Ticket = Ticket & Escape & "|N" & "              " & kitprint_other & val31 & FormatNumber_BuyDiamelBits(TextBoxOthers.Text) & Divider
                    End If

                    Try
                        ' The inner Try stops a failure on the cash line from also dropping the
                        ' change line.
                        If FormPay.TextBoxPay.Text <> 0 Then
                            Dim val22 As String
                            val22 = Divider2.PadRight(MYNUM - Len(kitprint_customer) - Len(FormatNumber_BuyDiamelBits(FormPay.TextBoxPay.Text)) - 18, " ")
                            Ticket = Ticket & Escape & "|N" & "              " & kitprint_customer & val22 & FormatNumber_BuyDiamelBits(FormPay.TextBoxPay.Text) & Divider
                        End If
                    Catch ex As Exception

                    End Try
                    Dim val21 As String
                    val21 = FormatNumber_BuyDiamelBits(FormPay.TextBoxChange.Text)
                    Dim val23 As String
                    val23 = Divider2.PadRight(MYNUM - Len(kitprint_chang) - Len(val21) - 18, " ")
                    ' The change line is left out when the formatted change is "0.00". When it is
                    ' printed, it is bold and followed by a blank line.
                    If val21 <> "0.00" Then
                        Ticket = Ticket & Escape & "|bC" & Escape & "|2rC              " & kitprint_chang & val23 & val21 & Divider & Divider

                    End If

                End If
            Catch ex As Exception

            End Try

            Try

                Dim fotxt As String
                Dim foot_txt As String
                Dim foot_txt2 As String
                Dim foot_txt3 As String
                foot_txt = My.Settings.foot_txt
                foot_txt2 = My.Settings.foot_txt2
                foot_txt3 = My.Settings.foot_txt3

                fotxt = kitprint_label_orderid & " " & OrderIDTextBox.Text
                ' For an invoiced sale, the invoice number replaces the order number in the
                ' footer.
                If Bonifico = True Then
                    fotxt = "Factura " & FacturaIDTextBox.Text
                End If

                ' PadRight takes the final width, not the number of spaces to add. With a
                ' 42-column line and "  No. 15" (8 characters), the text is padded to 42 - 13
                ' = 29 characters, and "Iva Incluido." brings the line to 42. A negative width
                ' throws, which skips the whole footer, but the ticket is still printed.
                fotxt = fotxt.PadRight(MYNUM - Len("Iva Incluido."), " ")

                Ticket = Ticket & Escape & Divider & Escape & "|N" & Escape & "|bC" & Escape & "|cA" & fotxt & "Iva Incluido." & Divider
                Ticket = Ticket & Escape & "|N" & Divider2 & Divider
                ' foot_txt is always printed, bold and centred. The second and third footer lines
                ' are printed only when they are not empty.
                Ticket = Ticket & Escape & "|bC" & Escape & "|cA" & foot_txt & Divider
                If foot_txt2 <> "" Then Ticket = Ticket & Escape & "|bC" & Escape & "|cA" & foot_txt2 & Divider
                If foot_txt3 <> "" Then Ticket = Ticket & Escape & "|bC" & Escape & "|cA" & foot_txt3 & Divider
                Ticket = Ticket & Divider
            Catch
            End Try
        Catch ex As Exception

            ' Only a failure that escapes the inner handlers reaches here. It cancels printing, so
            ' a partial ticket is never sent.
            MsgBox("Ticket Details")
            DoPrint = False
        End Try
        ' The current time is passed for both time arguments.
        If DoPrint Then _
            FormTicketHead.PrintTicket(Ticket, Now, Now, Bonifico)

    End Sub
    ''' <summary>
    ''' Index 0 is the editable state, with the grid open for cell editing and the print, menu,
    ''' discount, save and clear commands enabled. Any other status locks the grid to full-row
    ''' selection, disables those commands and shows the status text in LabelPaid.
    ''' </summary>
    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged
        If StatusComboBox.SelectedIndex = 0 Then
            Order_DetailsDataGridView.ReadOnly = False
            Order_DetailsDataGridView.SelectionMode = DataGridViewSelectionMode.CellSelect
            ToolStripButtonPrint.Enabled = True
            ToolStripButtonMenu.Enabled = True
            LabelPaid.Text = StatusComboBox.Text
            LabelPaid.Visible = False
            ToolStripButtonDiscunt.Enabled = True
            SaveToolStripMenuItem.Enabled = True
            ClearToolStripMenuItem.Enabled = True
        Else
            Order_DetailsDataGridView.ReadOnly = True
            Order_DetailsDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ToolStripButtonPrint.Enabled = False
            ToolStripButtonMenu.Enabled = False
            LabelPaid.Text = StatusComboBox.Text
            ToolStripButtonDiscunt.Enabled = False
            LabelPaid.Visible = True
            SaveToolStripMenuItem.Enabled = False
            ClearToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>Removes line 行 from its list (Mono's grid removed its row only) once the key's move is over, with no
    ''' current cell on it (Mono's grid kept the removed row's cell current); the cursor goes to the new row's code.</summary>
    Private Sub 稍后删除行(行 As Integer)
        BeginInvoke(Sub()
                        Order_DetailsDataGridView.CurrentCell = Nothing
                        Order_DetailsBindingSource.RemoveAt(行)
                        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(1, Order_DetailsDataGridView.RowCount - 1)
                    End Sub)
    End Sub

    ''' <summary>
    ''' All errors are swallowed here. The failing row's message is shown in the form's title bar.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Order_DetailsDataGridView.DataError
        Try
            ' The failed value is dropped first (the removal's move committed it again: this event again, a stack
            ' overflow under Mono; the grid takes back the focus its editing control had), and the line is removed
            ' from its list (Mono's grid removed its row only) once the key's move is over (removed during the
            ' move, the move then took and committed the empty new row: NoNullAllowedException), with no current
            ' cell on it (Mono's grid kept the removed row's cell current); the cursor goes to the new row's code.
            Order_DetailsDataGridView.CancelEdit()
            Order_DetailsDataGridView.Focus()
            稍后删除行(e.RowIndex)
            Me.Text = e.Exception.Message
            SendKeys.Send("{Down}")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs after every key released in the grid. Delete, * and the arrow keys have their own
    ''' actions, and for any key the totals are recomputed at the end.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyUp
        Try
            If e.KeyCode = Keys.Delete Then
                ' After the navigator deletes the row, the cursor goes back to column 1 of the
                ' last row. If the grid has no rows, the error is ignored.
                BindingDetailsNavigatorDeleteItem.PerformClick()
                Try
                    Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(1, Order_DetailsDataGridView.RowCount - 1)
                Catch ex As Exception
                End Try
            ElseIf e.KeyCode = Keys.Multiply Then
                ToolStripButtonMenu.PerformClick()
            ElseIf e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
                Try
                    ' The arrow keys show the current row's product name and formatted unit price.
                    ' If there is no current row or a value is missing, the label is cleared.
                    Label1.Text = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("ProductName_Orders").Value & vbNewLine & "Precio: " & FormatNumber_BuyDiamelBits(Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UnitPrice_Orders").Value)
                Catch ex As Exception
                    Label1.Text = ""
                End Try

                Try
                    Try
                        If My.Settings.ProductNoInportImage Then
                            Try
                                Dim b1 As Boolean
                                Dim FitxerFoto As String
                                ' The local photo is looked up as
                                ' AppPath\Bakup\Photo\<UserCode>.jpg. When no file exists, the
                                ' picture box is hidden.
                                FitxerFoto = AppPath & "\Bakup\Photo\" & Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value & ".jpg"
                                b1 = My.Computer.FileSystem.FileExists(FitxerFoto)
                                If b1 Then

                                    PictureBox2.Visible = True
                                    ' The previous image is disposed only after the new one is
                                    ' assigned. Image.FromFile keeps its file open until disposal,
                                    ' so this releases the old file each time the selection moves.
                                    Dim oldImage As Image = PictureBox2.Image
                                    PictureBox2.Image = Image.FromFile(FitxerFoto)
                                    If oldImage IsNot Nothing Then oldImage.Dispose()
                                Else

                                    PictureBox2.Visible = False
                                End If
                            Catch ex As Exception
                                PictureBox2.Visible = False
                            End Try

                        ElseIf My.Settings.remote_noloadproductlist = False And My.Settings.PshowPic Then
                            Try
                                Dim product5 As Integer = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("ProductID_Orders").Value
                                Products1TableAdapter.Fill(JalvitiaDataSet.Products1, product5)
                                PicturePictureBox.Visible = True
                            Catch ex As Exception
                                PicturePictureBox.Image = Nothing
                                LabelPRemark.Text = Nothing
                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception
        End Try
        ' Totals are recomputed after every key. The tax total is recomputed only for tax types 1
        ' and 2.
        Orders_Ptotal()
        If TaxTypeComboBox.SelectedIndex = 1 Or TaxTypeComboBox.SelectedIndex = 2 Then
            tax_Ptotal()
        End If

    End Sub

    ''' <summary>
    ''' Prepares FormPay for the current order and shows it as a dialog. Everything runs inside one
    ''' Try, so any error shows a message and leaves the order as it is.
    ''' </summary>
    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click
        Try
            ' In multi-user mode the order is saved before the totals are read.
            If My.Settings.MultiUser = True Then
                OrdersBindingNavigatorSaveItem.PerformClick()
            End If
            Orders_Ptotal()
            tax_Ptotal()

            ' The payment dialog opens when the total is non-zero or the grid has at least one row
            ' besides the new-row entry.
            If SubtotalLabel1.Text <> "0.00" Or Order_DetailsDataGridView.RowCount > 1 Then

                If SubtotalLabel1.Text <> "" Then
                    FormPay.mode = "Style2"

                    FormPay.Enabled = True
                    FormPay.TextBoxTTOTAL.Text = SubtotalLabel1.Text
                    FormPay.TextBoxVISA.Text = Nothing
                    ' Card and gift settings are reset so that nothing is carried over from the
                    ' previous sale.
                    FormPay.TextBoxVISA.Text = 0
                    FormPay.CheckBoxRegalo.Checked = False


                    ' With AutoFillCash on and a positive total, the cash box is prefilled with
                    ' the total and selected, so typing replaces it.
                    If My.Settings.AutoFillCash = True And SubtotalLabel1.Text > 0 Then
                        FormPay.TextBoxPay.Text = SubtotalLabel1.Text
                        FormPay.TextBoxPay.SelectAll()
                    Else
                        FormPay.TextBoxPay.Text = 0
                    End If

                    ' A negative total is put in the voucher box instead of the cash box.
                    If SubtotalLabel1.Text < 0 Then
                        FormPay.TextBoxOthers.Text = SubtotalLabel1.Text
                    Else
                        FormPay.TextBoxOthers.Text = 0

                    End If
                    FormPay.CheckBoxFac.Checked = CheckBoxFac.Checked
                    FormPay.CheckBoxNopay.Checked = False

                    Try
                        If My.Settings.OrderDispChange Then
                            LabelMSG.Visible = True
                            LabelMSG.Text = "Total:    " + vbNewLine + SubtotalLabel1.Text.PadLeft(30) + " " + My.Settings.Sys_Default_Currency
                        End If
                        ' Sends the total to the serial customer display. A failure here does not
                        ' stop the payment dialog.
                        SendSerialData("Total:", SubtotalLabel1.Text, "")

                    Catch ex As Exception
                    End Try

                    FormPay.TextBoxPay.Focus()
                    ' Paid, the ticket is saved and checked out through the sale's own checkout, and a new one starts.
                    If FormPay.ShowDialog() = DialogResult.OK Then
                        OrdersBindingNavigatorSaveItem.PerformClick()
                        结账(Convert.ToInt32(OrderIDTextBox.Text), FormPay)
                        BindingNavigatorAddNewItem.PerformClick()
                    End If
                End If

            End If

        Catch ex As Exception
            MsgBox("err" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the cash drawer and moves the cursor to the first column of the grid's last row.
    ''' Errors are ignored.
    ''' </summary>
    Private Sub ToolStripButtonCash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonCash.Click
        Try
            FormTicketHead.Open_CashDrawer()
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
