' Handles two jobs of the order form: Enter-key navigation and plus/minus quantity changes in the
' order-lines grid, and building and printing a text receipt for the current order. The key
' handler picks its action from the name of the current cell's column and moves the cursor by
' queueing arrow keys with SendKeys. PrnDayChn reads company data and layout widths from
' My.Settings, walks the grid rows or takes item lines from FormTicket, then adds totals from
' SubtotalLabel1 and payments from FormPay. It then either prints the text through PrintDocument1
' via prn_string or writes it to a file for an external program. Every layout width derives from
' the PrnOneLineWords setting.
Imports System.Drawing.Printing
Imports System.Text
Namespace tienda_Sql
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

#Region "KeyDowns"

    ''' <summary>
    ''' Every branch is chosen by the name of the current cell's column. Enter is consumed through
    ''' e.Handled and replaced by queued arrow keys, which take effect after this handler returns,
    ''' when the grid processes them. Any exception, such as there being no current cell, is
    ''' swallowed by the outer Try.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyDown
        Try

            Select Case Order_DetailsDataGridView.Columns(Order_DetailsDataGridView.CurrentCell.ColumnIndex).Name

                Case "UserCode_Orders"

                    ' Enter is marked handled before the code is checked, so with an empty code
                    ' nothing moves. With a code, the cursor goes one column right when the
                    ' Quantity setting is on, or left and down to the next row otherwise.
                    If e.KeyCode = Keys.Enter Then
                        e.Handled = True
                        Dim str As String
                        str = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("UserCode_Orders").Value
                        If str IsNot Nothing And str <> "" Then
                            If My.Settings.Quantity = True Then
                                SendKeys.Send("{Right}")
                            Else
                                SendKeys.Send("{Left}")
                                SendKeys.Send("{Down}")
                            End If
                            Exit Sub

                        End If


                    End If

                Case "Bultos2nd"

                    ' Enter moves one column right. The branch depends on the column's Visible
                    ' flag as well as the key.
                    If Order_DetailsDataGridView.Columns("Bultos2nd").Visible = True And e.KeyCode = Keys.Enter Then
                        e.Handled = True
                        If Order_DetailsDataGridView.Columns("Bultos2nd").Visible = True Then
                            SendKeys.Send("{Right}")
                        Else
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                        End If

                        Exit Sub
                    End If

                Case "bultos_orders"

                    ' Same rule as Bultos2nd, applied to the bultos_orders column.
                    If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True And e.KeyCode = Keys.Enter Then
                        e.Handled = True
                        If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                            SendKeys.Send("{Right}")
                        Else
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                        End If

                        Exit Sub
                    End If
                Case "Quantity_Orders"

                    If My.Settings.todo100 = True Then

                        If e.KeyCode = 107 Then
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                            Try
                                ' A value that cannot take part in the sum makes the assignment
                                ' fail, and the cell is set to 1.
                                Order_DetailsDataGridView.CurrentCell.Value = Order_DetailsDataGridView.CurrentCell.Value + 1
                            Catch ex As Exception
                                Order_DetailsDataGridView.CurrentCell.Value = 1
                            End Try
                            Exit Sub
                        ElseIf e.KeyCode = 109 Then
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                            Try
                                Order_DetailsDataGridView.CurrentCell.Value = Order_DetailsDataGridView.CurrentCell.Value - 1
                            Catch ex As Exception
                                ' The fallback after a failed decrement is 1 as well. A numeric
                                ' value is decremented with no lower bound, so 0 becomes -1.
                                Order_DetailsDataGridView.CurrentCell.Value = 1
                            End Try
                            Exit Sub
                        End If

                        ' Enter locks the cell again and steps back left, with one extra step when
                        ' bultos_orders shows, then down a row. Any other key unlocks the cell so
                        ' typing can edit it.
                        If e.KeyCode = Keys.Enter Then
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                            e.Handled = True
                            If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                                SendKeys.Send("{Left}")
                            End If

                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")

                            Exit Sub
                        Else
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = False
                            Exit Sub

                        End If

                    Else

                        If e.KeyCode = Keys.Enter Then
                            e.Handled = True
                            If Order_DetailsDataGridView.Columns("Bultos2nd").Visible = True Then
                                SendKeys.Send("{Left}")
                            End If
                            If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                                SendKeys.Send("{Left}")
                            End If

                            SendKeys.Send("{Left}")

                            SendKeys.Send("{Down}")
                        End If

                    End If


                ' From the price cell, Enter steps left once per visible bultos column plus two
                ' more columns, then down a row.
                Case "UnitPrice_Orders"
                    If e.KeyCode = Keys.Enter Then
                        e.Handled = True
                        If Order_DetailsDataGridView.Columns("Bultos2nd").Visible = True Then
                            SendKeys.Send("{Left}")
                        End If
                        If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                            SendKeys.Send("{Left}")
                        End If
                        SendKeys.Send("{Left}")

                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Down}")
                        Exit Sub
                    End If


                    ' Plus and minus here change the Quantity cell of the current row, not the
                    ' price cell. The key is not marked handled, so it still reaches the price
                    ' cell.
                    If e.KeyCode = 107 And My.Settings.todo100 Then

                        Try
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value += 1
                        Catch ex As Exception
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = 1
                        End Try


                    ElseIf e.KeyCode = 109 And My.Settings.todo100 Then

                        Try
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value -= 1
                        Catch ex As Exception
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = 1
                        End Try


                    End If


                ' From Discount, Enter steps left two columns plus one when bultos_orders shows,
                ' then down. Bultos2nd visibility is not counted in this branch or the two below.
                Case "Discount_Orders"
                    If e.KeyCode = Keys.Enter Then
                        Try
                            e.Handled = True
                            If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                                SendKeys.Send("{Left}")
                            End If
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                            Exit Sub
                        Catch ex As Exception

                        End Try
                    End If
                ' Each branch further right adds one Left press: ProductName sends three and
                ' Subtotal four, each plus one when bultos_orders shows.
                Case "ProductName_Orders"
                    If e.KeyCode = Keys.Enter Then
                        Try
                            e.Handled = True
                            If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                                SendKeys.Send("{Left}")
                            End If
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                            Exit Sub
                        Catch ex As Exception

                        End Try
                    End If
                Case "Subtotal_Orders"
                    If e.KeyCode = Keys.Enter Then
                        Try
                            e.Handled = True
                            If Order_DetailsDataGridView.Columns("bultos_orders").Visible = True Then
                                SendKeys.Send("{Left}")
                            End If
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                        Catch ex As Exception

                        End Try

                    End If
            End Select

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Prints"

    ''' <summary>
    ''' Builds the receipt in TicketTail from top to bottom: company block, date, column header,
    ''' item lines, totals and payments, order or invoice number, then footers. A failure in the
    ''' totals or footer section drops only that section. An exception not caught by an inner block,
    ''' for instance from FormTicket, cancels printing.
    ''' </summary>
    Private Sub PrnDayChn()
        Dim Print As Boolean = True
        Dim PrintLine As Integer
        Dim TicketTail As String
        Dim TicketString As String
        Dim line_ As String

        ' An invoice number in FacturaIDTextBox switches to invoice mode. The tax ID line is
        ' added, and the invoice number replaces the order number near the end.
        Dim iva_ As Boolean = False
        Try
            If FacturaIDTextBox.Text <> "" Then
                iva_ = True
            End If

        Catch ex As Exception
        End Try


        ' These are the default labels. PrintTicketLang1 set to 1 replaces them, and any other
        ' value keeps them.
        Dim ent_String As String = "Entraga  "
        Dim visa_String As String = "Visa    "
        Dim cambio_String As String = "Cambio "
        Dim bone_String As String = "Pagar a Vale"
        Dim transfer_String As String = "Transferir a Vale"
        Dim Date_String As String = "Fecha"
        Dim Fact_String As String = "  No."
        Dim Num_String As String = "Num.Factura"
        Dim Vale_String As String = "Num.Vale"
        Dim Ttc_String As String = "Total"
        Dim Dont_ht_String As String = "Base"
        Dim Dont_tva_String As String = "IVA Impuesto"
        Dim tele_String As String = "Tel/Tabla"

        Try
            Select Case My.Settings.PrintTicketLang1

                Case 1

                    ent_String = "Cash"
                    visa_String = "Visa"
                    bone_String = "Bon"
                    cambio_String = "Changer"
                    Date_String = "Date"
                    Fact_String = "Commande"
                    Num_String = "Facture"
                    Vale_String = "Bon"
                    Ttc_String = "Ttc"
                    Dont_ht_String = "Dont HT"
                    Dont_tva_String = "Dont TVA 19.60%"
                    tele_String = "Tel/Table"

            End Select

        Catch ex As Exception
            MsgBox("Select Lang Err" + ex.Message)
        End Try

        Print = True

        ' PrintLine is the receipt width in characters, and every padding below is derived from
        ' it.
        PrintLine = My.Settings.PrnOneLineWords
        TicketTail = ""
        line_ = vbCrLf
        TicketString = Chr(27)

        Dim Lineas As String = ""
        ' With PrintLine 40 this gives a 59-character dashed rule and a 35-character '=' rule. A
        ' PrintLine below 5 gives a negative width, and PadRight then throws outside any Try here.
        Lineas = Lineas.PadRight((PrintLine + 19), "-")
        Dim Lineas2 As String = ""
        Lineas2 = Lineas2.PadRight((PrintLine - 5), "=")

        Dim Empresa As String = My.Settings.CompanyName
        Dim empresa2 As String = My.Settings.CompanyName2
        Dim CIF As String = My.Settings.CIF_text + " " + My.Settings.TaxNo
        Dim adress As String = My.Settings.Adress
        Dim City As String = My.Settings.City
        Dim Region As String = My.Settings.Region
        Dim PostalCode As String = My.Settings.PostalCode
        Dim Phone As String = My.Settings.Phone
        Dim fax As String = My.Settings.Fax
        Dim valor As String

        valor = ""
        Try
            ' Today's date is formatted from Now().Date, whose time is midnight, so the 'g' and
            ' 'f' formats show a midnight time part. A DateFormat outside 0 to 2 leaves the date
            ' empty.
            Select Case My.Settings.DateFormat
                Case 0

                    valor = Format(Now().Date, "d/M/yyyy")
                Case 1

                    valor = Format(Now().Date, "g")
                Case 2

                    valor = Format(Now().Date, "f")
            End Select
        Catch ex As Exception

        End Try

        Try
            ' The first company name goes only into prn_string_head, not into TicketTail. The file
            ' branch at the end prepends it itself.
            prn_string_head = Empresa
            ' TicketTail gets its first text here only when empresa2 has text; otherwise it is
            ' still empty.
            If empresa2 <> "" Then TicketTail = line_ + empresa2 + line_

            If iva_ = True Then
                TicketTail = TicketTail & CIF & line_
            End If

            TicketTail = TicketTail & adress & "," & City & line_
            TicketTail = TicketTail & PostalCode & " " & Region & line_
            TicketTail = TicketTail & "Tel. " & Phone + line_ + "Fax. " + fax + line_

            TicketTail = line_ + TicketTail

            TicketTail = TicketTail + Lineas2 + line_
            TicketTail = TicketTail + Date_String + ": " + valor + line_
        Catch ex As Exception
            MsgBox("POS Ticket Head")
        End Try

        Try
            Dim MaxCharDescr As Integer
            ' The item columns are 10 characters for quantity x price, MaxCharDescr for the
            ' description, then 2 spaces and 7 for the line total, which sums to PrintLine. With
            ' PrintLine 40 the description gets 21.
            MaxCharDescr = PrintLine - 5 - 5 - 3 - 6
            Dim TextoPrueba As String
            TextoPrueba = "Can.    Descripcion"
            ' The header is padded to PrintLine - 4 and followed by eleven characters, so it is
            ' PrintLine + 7 wide.
            TextoPrueba = TextoPrueba.PadRight(PrintLine - 4)
            TicketTail = TicketTail + TextoPrueba + "       Suma" + line_
            TicketTail = TicketTail + Lineas + line_

            ' With TicketNew set, the item lines come from FormTicket instead of the grid. The
            ' form is shown, given the order ID and its TicketNew text read, and only then closed.
            If My.Settings.TicketNew Then
                FormTicket.Show()
                FormTicket.PrintTicket(OrderIDTextBox.Text)
                TicketTail += FormTicket.TicketNew
                FormTicket.Close()
            Else

                Try
                    ' The loop stops at RowCount - 2, leaving out the last grid row, which is the
                    ' empty new-row line when the grid allows adding rows.
                    Dim line As Integer
                    'Print Neto
                    For line = 0 To Order_DetailsDataGridView.RowCount - 2

                        Dim desc As String
                        Dim Cant As String
                        Dim pri As String
                        Dim pri2 As String
                        Dim desPr As String
                        Dim subt As String
                        Dim pri_double As Double
                        Try

                            ' A missing cell value makes ToString fail, and the Catch below skips
                            ' the row.
                            desc = Order_DetailsDataGridView.Rows(line).Cells("ProductName_Orders").Value.ToString
                            Cant = Order_DetailsDataGridView.Rows(line).Cells("Quantity_Orders").Value.ToString
                            pri = (FormatNumber_BuyDalriNex(Order_DetailsDataGridView.Rows(line).Cells("UnitPrice_Orders").Value.ToString))
                            pri2 = pri
                            pri_double = Order_DetailsDataGridView.Rows(line).Cells("UnitPrice_Orders").Value

                            subt = (FormatNumber_BuyDalriNex(Order_DetailsDataGridView.Rows(line).Cells("Subtotal_Orders").Value.ToString))
                            desPr = (FormatNumber_BuyDalriNex(Order_DetailsDataGridView.Rows(line).Cells("Discount_Orders").Value.ToString))

                            ' The description is cut or padded to exactly MaxCharDescr characters
                            ' so the line totals line up.
                            If Len(desc) > MaxCharDescr Then
                                desc = desc.Remove(MaxCharDescr, Len(desc) - MaxCharDescr)

                            Else

                                desc = desc.PadRight(MaxCharDescr)

                            End If


                            ' desPr is a string compared with 0.0, so it is converted to a number.
                            ' A discount replaces the last six description characters with ' -',
                            ' the value minus its last three characters, and '%'. With desPr
                            ' '10.00', a 21-character description becomes 15 characters plus '
                            ' -10%'.
                            If desPr <> 0.0 Then
                                desc = desc.Remove(desc.Length - 6, 6) + " -" + desPr.Remove(desPr.Length - 3, 3) + "%"
                            End If

                            ' pri is reused for the right-aligned line subtotal, while pri2 keeps
                            ' the formatted unit price.
                            pri = subt.PadLeft(7)


                            ' TicketCantDemil picks 0 or 2 decimals for the quantity, and
                            ' TriState.False turns off digit grouping. Quantity 2 with price
                            ' '1.50' gives '2x1.50', padded to 10.
                            If My.Settings.TicketCantDemil = False Then
                                Cant = FormatNumber(Cant, 0, , , TriState.False)
                            Else

                                Cant = FormatNumber(Cant, 2, , , TriState.False)
                            End If

                            Cant = Cant + "x" + pri2
                            Cant = Cant.PadRight(10)

                            Console.WriteLine(desc & "   " & pri)
                            TicketTail = TicketTail + Cant + desc + "  " + pri + line_

                        Catch ex As Exception
                            ' A row with a missing cell value is left out, and the later rows are
                            ' still printed.
                            Continue For
                        End Try

                    Next
                Catch ex As Exception
                    MsgBox("Ticket Details")
                End Try
            End If

            ' Lineas is emptied after the closing rule so that the PadRight calls below build runs
            ' of spaces instead of dashes.
            TicketTail = TicketTail + Lineas + line_
            Lineas = ""
            Try

                ' The space run before the total is PrintLine - 5 - label length - 18, so
                ' PrintLine 40 with '12.50' gives 12 spaces. A negative width makes PadRight
                ' throw, and the Catch below then skips the total and every payment line.
                Dim Subtotal As String = Lineas.PadRight(PrintLine - Len("Total") - Len(SubtotalLabel1.Text) - 18)
                TicketTail = TicketTail + "                                 " + "Total    " + Subtotal & FormatNumber_BuyDalriNex(SubtotalLabel1.Text) & line_

                ' Payment lines are added only when FormPay has a paid amount entered.
                If FormPay.TextBoxPay.Text <> "" Then
                    ' The card and voucher boxes are read as FormPay reads them: empty or
                    ' non-numeric text counts as 0 and prints no line.
                    If FormPay.金额(TextBoxVISA) <> 0 Then
                        TicketTail = TicketTail + "                                 " + "VISA   " + Subtotal & FormatNumber_BuyDalriNex(TextBoxVISA.Text) & line_

                    End If


                    'Imprimir resto pagar a vale
                    If FormPay.金额(TextBoxOthers) <> 0 Then
                        ' Each payment line pads with spaces computed from its own label and
                        ' amount, as the total line does.
                        Dim Description As String = Lineas.PadRight(PrintLine - Len(bone_String) - Len(FormatNumber_BuyDalriNex(FormPay.TextBoxOthers.Text)) - 18)
                        TicketTail = TicketTail + "                                 " + bone_String + Description & FormatNumber_BuyDalriNex(TextBoxOthers.Text) & line_
                    End If

                    Try
                        ' The paid text is compared with 0 as a number. Text that cannot convert
                        ' throws, and only the cash line is skipped.
                        If FormPay.TextBoxPay.Text <> 0 Then
                            Dim Description As String = Lineas.PadRight(PrintLine - Len(ent_String) - Len(FormatNumber_BuyDalriNex(FormPay.TextBoxPay.Text)) - 18)
                            TicketTail = TicketTail + "                                 " + ent_String + Description & FormatNumber_BuyDalriNex(FormPay.TextBoxPay.Text) & line_
                        End If

                    Catch ex As Exception

                    End Try


                    ' The change line is left out when the formatted change reads exactly '0.00',
                    ' and otherwise ends with a blank line.
                    Dim cambio As String = FormatNumber_BuyDalriNex(FormPay.TextBoxChange.Text)
                    Dim Descript As String = Lineas.PadRight(PrintLine - Len(cambio_String) - Len(cambio) - 18)
                    If cambio <> "0.00" Then TicketTail = TicketTail + "                                 " + cambio_String + Descript + cambio + line_ + line_

                End If
            Catch ex As Exception
            End Try

            Try
                Dim foot1 As String = My.Settings.foot_txt
                Dim foot2 As String = My.Settings.foot_txt2
                Dim foot3 As String = My.Settings.foot_txt3

                ' In invoice mode the order label and number are replaced by 'Factura' and the
                ' invoice number.
                Dim factura As String = Fact_String + " " + OrderIDTextBox.Text
                If iva_ = True Then factura = "Factura " + FacturaIDTextBox.Text
                ' With PrintLine 40 and "  No. 123", this pads to 27 characters, so the label and
                ' "Iva Incluido." take 40. A width below the text's length leaves it unchanged.
                factura = factura.PadRight(PrintLine - Len("Iva Incluido."))
                TicketTail = TicketTail + line_ + factura + "Iva Incluido." + line_

                TicketTail = TicketTail + Lineas + line_


                ' foot1 is always written, even when empty, while foot2 and foot3 only when they
                ' have text.
                TicketTail = TicketTail + foot1 + line_
                If foot2 <> "" Then
                    TicketTail = TicketTail + foot2 + line_
                End If

                If foot3 <> "" Then
                    TicketTail = TicketTail + foot3 + line_
                End If
                TicketTail = TicketTail + line_

            Catch ex As Exception
            End Try

        Catch ex As Exception
            ' Any exception reaching this block shows a message and sets Print to False, so
            ' nothing is printed or written.
            MsgBox("Ticket Details")
            Print = False
        End Try
        If Print = True Then
            ' PrnTicketUnicode chooses printing through PrintDocument1 on the printer named in
            ' settings. Otherwise the text is handed to an external program through a file.
            If My.Settings.PrnTicketUnicode Then

                ' The form stays disabled while Print runs synchronously, and is enabled again on
                ' success or failure.
                Me.Enabled = False
                ' prn_string is filled before Print so the text is in place while the document's
                ' print events run.
                prn_string = TicketTail
                Try
                    PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
                    PrintDocument1.Print()
                Catch
                    ' A printer error leaves the form usable.
                    Me.Enabled = True
                    Throw
                End Try

                Try
                    SendKeys.Send("%{Tab}")
                Catch ex As Exception

                End Try
                Me.Enabled = True
            Else

                Try
                    ' The file gets the company name followed by the tail in code page 20936,
                    ' overwriting any earlier receipt since append is False. Receipt.exe from the
                    ' same folder is then started, and errors in either step are ignored.
                    My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\TicChn\Receipt.txt", Empresa + line_ + TicketTail, False, System.Text.Encoding.GetEncoding(20936))
                    Process.Start(Application.StartupPath + "\TicChn\Receipt.exe")
                Catch ex As Exception
                End Try

            End If
        End If

    End Sub


#End Region

End Class
End Namespace
