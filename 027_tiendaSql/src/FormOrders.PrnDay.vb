' Builds and prints the sales receipt for the order shown on FormOrders, then any follow-up slips:
' a separate voucher ticket, a pending-amount copy, a gift ticket, a voucher-discount ticket, a
' promotional text and an automatic gift ticket. PrnDay reads nearly everything from the form's
' labels and text boxes, from My.Settings and ConfigLocalOld.cfgs, and from the Pay_Information
' passed in. It appends to one string, ticket_Class, which is cleared and rebuilt for each later
' slip. Item lines come from FormTicket (PrintTicket for the sale, PrintTicket2 for gift tickets).
' Finished text goes to FormTicketLPT when prnLPT is set, otherwise to FormTicketHead, or to
' FormPrintPreview in preview mode. It also writes shared module state that the printers and later
' calls see: barcodeNo, barcodeFoot, _销售.re_prn and the parking info, the last two cleared once
' used.
Imports System.Data.SQLite
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports FreeSql
Imports FontAwesome.Sharp
Imports DORVOLIO.DB
Imports DORVOLIO.DB.MSSQL
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.vb
Imports CashlogyConnectorDLL
Imports DORVOLIO.Models.Dto
Imports DORVOLIO

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits Form

    ''' <summary>
    ''' Most steps sit in their own Try with an empty Catch, so a failing step just drops its lines
    ''' and the ticket still prints. res turns False only when an error escapes to the outer handler
    ''' of the main build, and every print call checks it. Called without an argument, pay_info is a
    ''' new Pay_Information and the payment section relies on whatever that object holds by default.
    ''' </summary>
    Private Sub PrnDay(Optional pay_info As Pay_Information = Nothing)
        If pay_info Is Nothing Then pay_info = New Pay_Information
        ' Set from IsPay, so it is True only on a reprint. It suppresses the voucher-discount
        ' ticket and the promotional text unless the user has ReportHide or DelDB rights, and it
        ' always suppresses the automatic gift ticket.
        Dim 已打单据是否为全退 As Boolean = False
        ' The setting holds a percentage, so 5 becomes 0.05; it is used only for the
        ' points-to-prepayment line in the footer.
        Dim 积分比率 As Decimal = Convert.ToDecimal(My.Settings.OrderPuntoSaveToPreRate) / 100
        Dim if_fa = False
        Try
            ' The order counts as an invoice when FacturaIDTextBox holds anything other than empty
            ' or "0". This switches the footer reference to the invoice number and is passed to
            ' every PrintTicket call.
            If FacturaIDTextBox.Text <> "0" AndAlso FacturaIDTextBox.Text <> "" Then
                if_fa = True
            End If
        Catch ex As Exception

        End Try

        '第2张票标记位
        Dim has_vale = False
        '第2张票据
        Dim str2 = ""
        ' Change label. The payment section may swap it for the voucher-ID label, and the
        ' pending-amount step near the end pads from whatever it last held.
        Dim 找零金额标题 = multi_leng_str.change_txt

        '求和
        Dim 总金额 = If(My.Settings.Sys_Default_Currency = "Euros", FormatNumber_SaleDiamelBits(SubtotalLabel1.Text), FormatNumber_SaleDiamelBits(SubtotalLabel1.Text) & "  " & My.Settings.Sys_Default_Currency)
        ' Stays True unless an exception reaches the outer Catch of the main build; when False,
        ' the main, gift and voucher slips are all skipped.
        Dim res = True


        ' Characters per printed line; all padding below is worked out from it.
        Dim klw = CInt(My.Settings.PrnOneLineWords)

        Dim ticket_Class = ""
        Dim ticket_Classh As String = ""
        ' ticket_Classh starts as a rule of klw dashes, e.g. 42 dashes for klw 42. It is later
        ' emptied and reused as the seed for PadRight, so from the total section on it produces
        ' blanks, and it must be refilled with dashes before the gift and voucher slips.
        ticket_Classh = ticket_Classh.PadRight(klw, "-")
        Dim ticket_Class_line As String = ""
        ticket_Class_line = ticket_Class_line.PadRight(klw, "=")

        ' Customer block, printed when always requested, or on invoices when PrnTicketFac is set.
        If My.Settings.PrnTicketWithClientInfoAlways OrElse (if_fa AndAlso My.Settings.PrnTicketFac) Then
            ' Customer 1 gets no block. This conversion sits outside any Try, so a non-numeric
            ' Label_CID raises out of PrnDay before anything prints.
            If Convert.ToInt32(Label_CID.Text) <> 1 Then
                Try
                    ' The details are read back from FormCustomerDetails controls, so the form is
                    ' loaded for Edit_CustomerID and shown first, then closed after the text is
                    ' copied. A failure partway leaves the lines already appended in the ticket.
                    FormCustomerDetails.Edit_CustomerID = Convert.ToInt32(Label_CID.Text)
                    FormCustomerDetails.Show()
                    ticket_Class &= multi_leng_str.client_txt & vbCrLf
                    ticket_Class &= FormCustomerDetails.CompanyNameTextBox.Text & vbCrLf
                    ticket_Class &= multi_leng_str.TaxNo_txt & FormCustomerDetails.TaxNumberTextBox.Text
                    ticket_Class &= "   " & multi_leng_str.CustomerID_txt & " " & FormCustomerDetails.PhoneTextBox.Text & vbCrLf
                    ticket_Class &= FormCustomerDetails.AddressTextBox.Text & " " & FormCustomerDetails.AddressNumberTextBox.Text & " " & FormCustomerDetails.ComboBoxCity.Text
                    ticket_Class &= " " & FormCustomerDetails.ComboBoxRegion.Text & " " &
                 FormCustomerDetails.PostalCodeTextBox.Text & vbCrLf & ticket_Class_line & vbCrLf
                    FormCustomerDetails.Close()
                Catch ex As Exception

                End Try
            End If
        End If

        Try

            Dim left_space_max = (klw - 5 - 5 - 3 - 6 - 1)
            If left_space_max < 0 Then left_space_max = 0
            ticket_Class &= multi_leng_str.Describcion & multi_leng_str.itemSum & vbCrLf
            ticket_Class &= ticket_Classh & vbCrLf

            Try
                ' FormTicket renders the item lines for this OrderID into TicketNew. If that
                ' fails, a message box appears and the ticket continues without items.
                FormTicket.Show()
                FormTicket.PrintTicket(CInt(Me.OrderIDTextBox.Text))
                ticket_Class &= FormTicket.TicketNew
                FormTicket.Close()
            Catch ex As Exception
                MsgBox("Ticket Details", vbInformation, "SALE")
            End Try
            ticket_Class &= ticket_Classh & vbCrLf

            ' Package count from the Bultos2nd column. The loop stops at RowCount - 2, which
            ' leaves the last grid row out. Rows whose value cannot be added are skipped silently.
            If My.Settings.Use3Units Then
                Dim BultosN = 0
                For i = 0 To Me.Order_DetailsDataGridView.RowCount - 2
                    Try
                        With Me.Order_DetailsDataGridView.Rows(i)
                            BultosN += .Cells("Bultos2nd").Value
                        End With
                    Catch ex As Exception

                    End Try
                Next
                ticket_Class &= multi_leng_str.bultosTotal_txt & BultosN & vbCrLf
            End If
            '显价总件数
            Try
                ' countTotal queries the database sum even when the language-1 layout is chosen,
                ' although that layout prints QuantityTotalLabel1 instead. The padding width is
                ' klw minus both texts minus 18; e.g. klw 42, a 6-character label and "12" give 16
                ' spaces. A negative width makes PadRight throw, the Catch swallows it, and no
                ' count line is printed.
                If My.Settings.PrnTicketCountTotal Then
                    ticket_Classh = ""
                    Dim countTotal = multi_leng_str.QtyTotal_str & FormatNumber_SaleDiamelBits(SQL_quiry1($"SELECT  sum([Quantity]) as [Quantity]  FROM [Order Details] where [OrderID]={Convert.ToInt32(Me.OrderIDTextBox.Text)}", True, False))
                    If My.Settings.PrintTicketLang1 = "1" Then
                        Dim s23 = ticket_Classh.PadRight(klw - Len(multi_leng_str.itemS) - Len(QuantityTotalLabel1.Text) - 18, " ")
                        ticket_Class &= ClassPrintTicket.EscNew & multi_leng_str.itemS & s23 & QuantityTotalLabel1.Text & vbCrLf & vbCrLf
                    Else
                        ticket_Class &= countTotal & vbCrLf & vbCrLf
                    End If
                End If
            Catch ex As Exception

            End Try


            '打印折扣
            Try
                ' Discount line, only when enabled and LabelDTO is not zero. A non-numeric
                ' LabelDTO throws and the line is dropped.
                If My.Settings.prnTicketFootDto AndAlso
                  Convert.ToDecimal(Me.LabelDTO.Text) <> 0 Then
                    Dim REM_str = multi_leng_str.DTO_txt & LabelDTO.Text
                    If My.Settings.PrintTicketLang1 = "1" Then
                        ticket_Classh = ""
                        ' In the language-1 layout REM_str is reused as the padding: klw minus the
                        ' label, the formatted discount and 18.
                        REM_str = ticket_Classh.PadRight(klw - Len(multi_leng_str.REM_txt) - Len(FormatNumber_SaleDiamelBits(LabelDTO.Text)) - 18, " ")
                        ticket_Class &= ClassPrintTicket.EscNew & "              " & multi_leng_str.REM_txt & REM_str & FormatNumber_SaleDiamelBits(LabelDTO.Text) & vbCrLf
                    Else
                        ' PadLeft(klw / 2) right-aligns the text within half a line.
                        ' Convert.ToInt32 rounds the Double half to even, so klw 41 gives 20 and
                        ' 43 gives 22. Text that is already longer is left as it is.
                        REM_str = REM_str.PadLeft(Convert.ToInt32(klw / 2), " ")
                        ticket_Class &= REM_str & vbCrLf
                    End If
                End If

            Catch ex As Exception

            End Try


            '////////////////////////////////////////////////////////汇总
            Try
                ' Default total line, right-aligned in half a line; the language-3 layout replaces
                ' it below.
                Dim ticket_Class_Suma = multi_leng_str.Total_ticket_txt & "     " & 总金额
                ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                ' Non-LPT printers get the text wrapped in escape sequences; the LPT branch writes
                ' the same content as plain text.
                If Not My.Settings.prnLPT Then
                    If My.Settings.PrintTicketLang1 = "3" Then
                        '波兰 税表达方式
                        Dim sum2 = Convert.ToDecimal(SubtotalLabel1.Text)
                        ' The subtotal is treated as gross at 22%: net = total / 1.22 and tax =
                        ' total - net, so 12.20 prints 10.00 and 2.20. The last assignment leaves
                        ' the "Suma" line in ticket_Class_Suma, and the shared append after this
                        ' If prints it.
                        Dim sum3 = sum2 / 1.22D
                        Dim sum4 = sum2 - (sum2 / 1.22D)
                        ticket_Class_Suma = "sprzed.Opodatk.a " & FormatNumber_SaleDiamelBits(sum3)
                        ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                        ticket_Class &= ClassPrintTicket.EscNew & Chr(27) & "|2C" & Chr(27) & "|bC" & ticket_Class_Suma & vbCrLf
                        ticket_Class_Suma = "kuota ptu a  22% " & FormatNumber_SaleDiamelBits(sum4)
                        ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                        ticket_Class &= ClassPrintTicket.EscNew & Chr(27) & "|2C" & Chr(27) & "|bC" & ticket_Class_Suma & vbCrLf
                        ticket_Class_Suma = "Suma      " & 总金额
                        ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                    End If
                    ticket_Class &= ClassPrintTicket.EscNew & Chr(27) & "|2C" & Chr(27) & "|bC" & ticket_Class_Suma & vbCrLf
                Else
                    ticket_Classh = ""
                    Dim xh_找零 = FormatNumber_SaleDiamelBits(pay_info.找钱)
                    ' The LPT padding is sized from the change amount, not the total. A negative
                    ' width throws here before any total is written, and the Catch only shows a
                    ' message box.
                    Dim xh_s23 = ticket_Classh.PadRight(klw - Len(找零金额标题) - Len(xh_找零) - 18, " ")


                    If My.Settings.PrintTicketLang1 = "3" Then
                        '波兰 税表达方式
                        Dim sum2 = Convert.ToDecimal(SubtotalLabel1.Text)
                        Dim sum3 = sum2 / 1.22D
                        Dim sum4 = sum2 - (sum2 / 1.22D)
                        ticket_Class_Suma = "sprzed.Opodatk.a " & FormatNumber_SaleDiamelBits(sum3)
                        ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                        ticket_Class &= ticket_Class_Suma & vbCrLf
                        ticket_Class_Suma = "kuota ptu a  22% " & FormatNumber_SaleDiamelBits(sum4)
                        ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                        ticket_Class &= ticket_Class_Suma & vbCrLf
                        ticket_Class_Suma = "Suma      " & 总金额
                        ticket_Class_Suma = ticket_Class_Suma.PadLeft(Convert.ToInt32(klw / 2), " ")
                        ticket_Class &= ticket_Class_Suma & vbCrLf
                    Else
                        If My.Settings.prnLPT Then
                            ' The LPT total is wrapped in NewFontSize(16) and reset with
                            ' NewFontSize(0), with the amount right-aligned in 9 characters.
                            ticket_Class &= ClassPrintTicket.NewFontSize(16) & "     " & multi_leng_str.Total_ticket_txt & " " & 总金额.ToString.PadLeft(9, " ") & ClassPrintTicket.NewFontSize(0) & vbCrLf
                        Else
                            ticket_Class &= "              " & multi_leng_str.Total_ticket_txt & " " & xh_s23 & 总金额 & vbCrLf
                        End If
                    End If
                End If
            Catch ex As Exception
                MsgBox("Ticket Total", vbInformation, "Venta")
            End Try

            ' From here ticket_Classh is an empty seed, so each PadRight(n, " ") below yields n
            ' spaces.
            ticket_Classh = ""
            ' IsPay marks a reprint. Besides choosing the branch below, it enables the duplicate
            ' marker in the footer and blocks the voucher part of the ticket.
            Dim IsPay = False

            Try
                '付款方式
                left_space_max = (klw - Len(multi_leng_str.Total_ticket_txt) - Len(总金额) - 18)
                If left_space_max < 0 Then left_space_max = 0
                ' chn pads the card and bank lines. It is sized from the total text, not from
                ' those amounts, and clamped at zero.
                Dim chn = ticket_Classh.PadRight(left_space_max, " ")

                ' Reprint path: status index 2 with _销售.re_prn set. The flag is cleared at once,
                ' so only this call treats the ticket as a reprint. Amounts are read from the text
                ' boxes, not from pay_info.
                If Me.StatusComboBox.SelectedIndex = 2 AndAlso _销售.re_prn Then  '重打票的情况下
                    _销售.re_prn = False
                    IsPay = True
                    已打单据是否为全退 = IsPay
                    If Not TextBoxPay.Text = "" Then
                        If Not My.Settings.prnLPT Then
                            ticket_Class &= ClassPrintTicket.EscNew
                        End If
                        If Decimal.Parse(SubtotalLabel1.Text) > 0 Then
                            ' Tendered minus owed: TextBoxVISA + TextBoxOthers + TextBoxBank (only
                            ' when numeric) + TextBoxPay - subtotal. E.g. subtotal 30 with
                            ' TextBoxPay 50 and the rest 0 gives 20. The other boxes must parse as
                            ' decimals, or the whole payment section is abandoned.
                            Dim chazhi = Decimal.Parse(TextBoxVISA.Text) + Decimal.Parse(TextBoxOthers.Text) + If(IsNumeric(TextBoxBank.Text, False), Convert.ToDecimal(TextBoxBank.Text), 0) + Decimal.Parse(TextBoxPay.Text) - Decimal.Parse(SubtotalLabel1.Text)
                            Dim xx_s23 = ""
                            left_space_max = (klw - Len(找零金额标题) - Len(chazhi.ToString) - 18)
                            If left_space_max < 0 Then left_space_max = 0
                            xx_s23 = ticket_Classh.PadRight(left_space_max, " ")

                            ' With Order_Out_Pedido, a positive difference prints as change and a
                            ' negative one as pending, without its sign. Without it, any non-zero
                            ' difference prints under the change label, sign included.
                            If My.Settings.Order_Out_Pedido Then
                                If Not My.Settings.prnLPT Then
                                    If chazhi > 0 Then
                                        ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & "              " & 找零金额标题 & xx_s23 & chazhi & vbCrLf
                                        ticket_Class &= vbCrLf
                                    End If
                                    If chazhi < 0 Then
                                        ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & "              " & multi_leng_str.Pendiente_txt & " " & xx_s23 & FormatNumber_SaleTitcktTotalDiamelBits(-chazhi) & vbCrLf
                                        ticket_Class &= vbCrLf
                                    End If
                                Else
                                    If My.Settings.prnLPT Then
                                        If chazhi > 0 Then
                                            ticket_Class &= "              " & 找零金额标题 & xx_s23 & chazhi & vbCrLf
                                            ticket_Class &= vbCrLf
                                        End If
                                        If chazhi < 0 Then
                                            ticket_Class &= "              " & multi_leng_str.Pendiente_txt & " " & xx_s23 & FormatNumber_SaleTitcktTotalDiamelBits(-chazhi) & vbCrLf
                                            ticket_Class &= vbCrLf
                                        End If
                                    End If
                                End If
                            Else
                                If Not My.Settings.prnLPT Then
                                    If chazhi <> 0 Then
                                        ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & "              " & 找零金额标题 & xx_s23 & chazhi & vbCrLf
                                        ticket_Class &= vbCrLf
                                    End If
                                Else
                                    If chazhi <> 0 Then
                                        ticket_Class &= "              " & 找零金额标题 & xx_s23 & chazhi & vbCrLf
                                        ticket_Class &= vbCrLf
                                    End If
                                End If
                            End If
                        Else
                            ' For a zero or negative subtotal only the voucher label is written,
                            ' with no amount and no line break.
                            ticket_Class &= "  " & multi_leng_str.vale_txt & "   "
                        End If
                    End If
                ElseIf Not pay_info.本单付款方式 = "" Then
                    ' The text boxes are compared with numbers through late conversion. An empty
                    ' or non-numeric box therefore throws and skips the rest of the payment
                    ' section, including the change line.
                    If TextBoxVISA.Text <> 0 Then '刷卡
                        If Not My.Settings.prnLPT Then
                            ticket_Class &= ClassPrintTicket.EscNew & Chr(27) & "|2rC                " & multi_leng_str.pay4card_txt & chn & FormatNumber_SaleTitcktTotalDiamelBits(TextBoxVISA.Text) & vbCrLf
                        Else
                            If My.Settings.prnLPT Then
                                ticket_Class &= "                " & multi_leng_str.pay4card_txt & chn & FormatNumber_SaleTitcktTotalDiamelBits(TextBoxVISA.Text) & vbCrLf
                            End If
                        End If
                    End If
                    ' A positive others amount prints as an other-tender line using pay_info.其他. A
                    ' negative one is a voucher and prints the text box value instead.
                    If TextBoxOthers.Text > 0 Then
                        left_space_max = (klw - Len(multi_leng_str.pay4others_txt) - Len(FormatNumber_SaleTitcktTotalDiamelBits(pay_info.其他)) - 18)
                        If left_space_max < 0 Then left_space_max = 0
                        Dim xx_s23_others = ""
                        Try
                            xx_s23_others = ticket_Classh.PadRight(left_space_max, " ")
                        Catch ex As Exception
                            xx_s23_others = " "
                        End Try
                        If Not My.Settings.prnLPT Then
                            ticket_Class &= ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4others_txt & xx_s23_others & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.其他) & vbCrLf
                        Else
                            If My.Settings.prnLPT Then
                                ticket_Class &= "              " & multi_leng_str.pay4others_txt & xx_s23_others & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.其他) & vbCrLf
                            End If
                        End If
                    ElseIf TextBoxOthers.Text < 0 Then  '//////////////////////代金券
                        left_space_max = (klw - Len(multi_leng_str.vale_txt) - Len(FormatNumber_SaleDiamelBits(pay_info.其他)) - 18)
                        If left_space_max < 0 Then left_space_max = 0
                        Dim xx_s23_vale = ""
                        Try
                            xx_s23_vale = ticket_Classh.PadRight(left_space_max, " ")
                        Catch ex As Exception
                            xx_s23_vale = " "
                        End Try
                        If Not My.Settings.prnLPT Then
                            ticket_Class &= ClassPrintTicket.EscNew & "              " & multi_leng_str.vale_txt & xx_s23_vale & FormatNumber_SaleTitcktTotalDiamelBits(TextBoxOthers.Text) & vbCrLf
                        Else
                            If My.Settings.prnLPT Then
                                ticket_Class &= "              " & multi_leng_str.vale_txt & xx_s23_vale & FormatNumber_SaleTitcktTotalDiamelBits(TextBoxOthers.Text) & vbCrLf
                            End If
                        End If
                    End If

                    If TextBoxBank.Text <> 0 Then '银行
                        If Not My.Settings.prnLPT Then
                            ticket_Class &= ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4banco_txt & chn & FormatNumber_SaleTitcktTotalDiamelBits(TextBoxBank.Text) & vbCrLf
                        Else
                            If My.Settings.prnLPT Then
                                ticket_Class &= "              " & multi_leng_str.pay4banco_txt & chn & FormatNumber_SaleTitcktTotalDiamelBits(TextBoxBank.Text) & vbCrLf
                            End If
                        End If
                    End If
                    Try
                        ' Cash is taken from pay_info.现金 rather than from TextBoxPay.
                        If pay_info.现金 <> 0 Then '现金
                            left_space_max = (klw - Len(multi_leng_str.pay4cash_txt) - Len(FormatNumber_SaleTitcktTotalDiamelBits(pay_info.现金)) - 18)
                            If left_space_max < 0 Then left_space_max = 0
                            Dim xx_s23_cash = ""
                            Try
                                xx_s23_cash = ticket_Classh.PadRight(left_space_max, " ")
                            Catch ex As Exception
                                xx_s23_cash = " "
                            End Try
                            If Not My.Settings.prnLPT Then
                                ticket_Class &= ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4cash_txt & xx_s23_cash & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.现金) & vbCrLf
                            Else
                                If My.Settings.prnLPT Then
                                    ticket_Class &= "              " & multi_leng_str.pay4cash_txt & xx_s23_cash & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.现金) & vbCrLf
                                End If
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    Dim 总金额cp = pay_info.找钱

                    ' When a positive subtotal is exceeded by others, change is positive and
                    ' OrdersValeNoDevulveEfectivo is on, the change is issued as a voucher. The
                    ' label becomes the voucher ID, and has_vale is set, which later selects the
                    ' voucher footer and voucher text. E.g. subtotal 20, others 25, change 5.
                    Dim xx_value = pay_info.其他
                    If Decimal.Parse(SubtotalLabel1.Text) > 0 AndAlso
                    xx_value > Decimal.Parse(SubtotalLabel1.Text) AndAlso
                    pay_info.找钱 > 0 AndAlso _静态.OrdersValeNoDevulveEfectivo Then '零钱做代金券的
                        找零金额标题 = multi_leng_str.TransVoucherID_txt
                        has_vale = True
                    Else
                        找零金额标题 = multi_leng_str.change_txt
                    End If

                    Dim yh_klw = (klw - Len(找零金额标题) - Len(总金额cp.ToString) - 18)
                    ' Math.Abs turns a negative width into a positive pad instead of letting
                    ' PadRight throw; e.g. klw 20, an 8-character label and "5" give -7, padded to
                    ' 7 spaces.
                    Dim xx_s23 = ticket_Classh.PadRight(Math.Abs(yh_klw), " ")

                    ' The sign rules match the reprint path, but the amount here is pay_info.找钱.
                    If My.Settings.Order_Out_Pedido Then
                        If Not My.Settings.prnLPT Then
                            If 总金额cp > 0 Then
                                ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & "              " & 找零金额标题 & xx_s23 & 总金额cp & vbCrLf
                                ticket_Class &= vbCrLf
                            End If
                            If 总金额cp < 0 Then
                                ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & "              " & multi_leng_str.Pendiente_txt & " " & xx_s23 & FormatNumber_SaleDiamelBits(-总金额cp) & vbCrLf
                                ticket_Class &= vbCrLf
                            End If
                        Else
                            If 总金额cp > 0 Then
                                ticket_Class &= "              " & 找零金额标题 & xx_s23 & 总金额cp & vbCrLf
                                ticket_Class &= vbCrLf
                            End If
                            If 总金额cp < 0 Then
                                ticket_Class &= "              " & multi_leng_str.Pendiente_txt & " " & xx_s23 & FormatNumber_SaleTitcktTotalDiamelBits(-总金额cp) & vbCrLf
                                ticket_Class &= vbCrLf
                            End If
                        End If

                    Else
                        If Not My.Settings.prnLPT Then
                            If 总金额cp <> 0 Then
                                ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & "              " & 找零金额标题 & xx_s23 & 总金额cp & vbCrLf
                                ticket_Class &= vbCrLf
                            End If
                        Else
                            If My.Settings.prnLPT Then
                                If 总金额cp <> 0 Then
                                    ticket_Class &= "              " & 找零金额标题 & xx_s23 & 总金额cp & vbCrLf
                                    ticket_Class &= vbCrLf
                                End If
                            End If
                        End If

                    End If
                End If
            Catch ex As Exception

            End Try

            If My.Settings.TicketPrintHead1 Then
                Try
                    ' Tax breakdown appended from _单据合计处理 when TicketPrintHead1 is set; if it
                    ' fails, it is left out.
                    ticket_Class &= _单据合计处理.小票打印税率计算()
                Catch ex As Exception

                End Try
            End If

            Try

                Dim footxt = My.Settings.foot_txt

                Try
                    ' Parking info is printed above the footer once. Both ParkingInfoES and
                    ' Public_ParkingCard are cleared after use, so a later call will not repeat
                    ' it.
                    If ClassParking.ParkingInfoES.Length > 0 Then
                        footxt = ClassParking.ParkingInfoES & vbCrLf & footxt
                        ClassParking.ParkingInfoES = ""
                        Public_ParkingCard = ""
                    End If
                Catch ex As Exception

                End Try

                Try

                    ' AndAlso binds tighter than OrElse. The voucher footer is therefore chosen in
                    ' three cases: others is negative while the order amount or receivable is
                    ' negative; the subtotal is positive, others exceeds it and change is
                    ' positive; or has_vale is set. E.g. subtotal 20, others 25, change 5
                    ' qualifies. It replaces the footer only when vouchers do not go on their own
                    ' ticket and OrderValeUseTicketFoot is off.
                    If Not ((pay_info.单据金额 >= 0 AndAlso pay_info.应收 >= 0 OrElse pay_info.其他 >= 0) AndAlso (Decimal.Parse(SubtotalLabel1.Text) <= 0 OrElse pay_info.其他 <= Decimal.Parse(SubtotalLabel1.Text) OrElse pay_info.找钱 <= 0)) OrElse has_vale Then

                        If Not My.Settings.ValeUseOtherTicket AndAlso Not OrderValeUseTicketFoot Then
                            footxt = My.Settings.foot_txt_Vale
                        End If

                    End If
                Catch ex As Exception

                End Try
                Dim footxt2 = My.Settings.foot_txt2
                Dim footxt3 = My.Settings.foot_txt3
                ' Footer reference: the AlbaranIDTextBox number, a single blank with NoShowOID, or
                ' on invoices the invoice number from LabelFacOffice (after 使用两套发票_标签展示 refreshes
                ' it) or from FacturaIDTextBox.
                Dim copy_str = multi_leng_str.menber_number_txt & " " & Me.AlbaranIDTextBox.Text
                If My.Settings.NoShowOID Then copy_str = " "
                If if_fa Then
                    If My.Settings.Use3SerialFacturaID Then
                        使用两套发票_标签展示()
                        copy_str = multi_leng_str.InvoiceID_txt & ": " & Me.LabelFacOffice.Text
                    Else
                        copy_str = multi_leng_str.InvoiceID_txt & ": " & Me.FacturaIDTextBox.Text
                    End If
                End If

                ' PadRight pads to a total width, not by an amount. With klw 42, a 6-character
                ' reference and a 12-character tax note, c1 is 24 and the reference grows to 24
                ' characters; a longer reference stays unchanged.
                Dim c1 As Integer = (klw - Len(copy_str) - Len(multi_leng_str.TicketIvaInclu_txt))
                If c1 < 0 Then c1 = 0
                copy_str = copy_str.PadRight(c1, " ")

                ' On a reprint a duplicate marker is added: "auto" prints the localized duplicate
                ' text, "." prints only a blank line, and any other value prints as given.
                If IsPay AndAlso Ticket_dublicadotxt.Length > 0 Then
                    If Ticket_dublicadotxt = "auto" Then
                        ticket_Class &= vbCrLf & multi_leng_str.duplicate_txt & vbCrLf
                    ElseIf Ticket_dublicadotxt = "." Then
                        ticket_Class &= vbCrLf & "  " & vbCrLf
                    Else
                        '自定义前缀
                        ticket_Class &= vbCrLf & "  " & Ticket_dublicadotxt & vbCrLf
                    End If
                End If

                ' LPT footer as plain text; the other branch wraps each footer line in escape
                ' sequences. Empty second and third footers are skipped.
                If My.Settings.prnLPT Then
                    If TaxIncludeCheckBox.Checked OrElse My.Settings.ImpAllNO Then ticket_Class &= vbCrLf & copy_str & multi_leng_str.TicketIvaInclu_txt & vbCrLf
                    ticket_Class &= ticket_Classh & vbCrLf
                    ticket_Class &= footxt & vbCrLf
                    If Not footxt2 = "" Then ticket_Class &= "  " & footxt2 & vbCrLf
                    If Not footxt3 = "" Then ticket_Class &= "  " & footxt3 & vbCrLf
                Else
                    If TaxIncludeCheckBox.Checked OrElse My.Settings.ImpAllNO Then ticket_Class &= Chr(27) & vbCrLf & ClassPrintTicket.EscNew & Chr(27) & "|bC" & Chr(27) & "|cA" & copy_str & multi_leng_str.TicketIvaInclu_txt & vbCrLf
                    ticket_Class &= ClassPrintTicket.EscNew & ticket_Classh & vbCrLf
                    ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt & vbCrLf
                    If Not footxt2 = "" Then ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt2 & vbCrLf
                    If Not footxt3 = "" Then ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt3 & vbCrLf
                End If
                ' The status text is read once here; the points block prints only when it equals
                ' 已结账.
                Dim SalesStatus = TextBoxStatus.Text

                Try
                    ' Prepayment balance line, printed when the payment used customer prepayment
                    ' and points are not being saved to prepayment. If the query fails, Balance
                    ' stays 0 and 0 is printed.
                    If pay_info.使用客户预付款 AndAlso Not My.Settings.OrderPuntoSaveToPre Then
                        '客户预付款
                        Dim Balance As Decimal
                        Try
                            Balance = Convert.ToDecimal(SQL_quiry1($"SELECT   ConsumerOnPurchase FROM Customers WHERE   (CustomerID = {Convert.ToInt32(Label_CID.Text)})", False, False))
                        Catch ex As Exception

                        End Try
                        ticket_Class &= vbCrLf & "[ C." & Label_CID.Text & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(Balance)
                    End If
                Catch ex As Exception

                End Try

                Try
                    If My.Settings.OrderPuntoSaveToPre AndAlso VIPID IsNot Nothing Then
                        '显示帐号余额
                        Dim Balance As Decimal
                        Try
                            Balance = Convert.ToDecimal(SQL_quiry1($"SELECT   ConsumerOnPurchase FROM Customers WHERE   (CustomerID = {Convert.ToInt32(Label_CID.Text)})", False, False))
                        Catch ex As Exception

                        End Try

                        ' Points earned = subtotal × rate, or (subtotal - others) × rate with
                        ' OrderPuntoSaveToPreNoIncOthers; e.g. subtotal 50, others 10 and rate
                        ' 0.02 give 1.00 or 0.80. When the result is zero, only the balance is
                        ' printed.
                        Dim zj = Convert.ToDecimal(Me.SubtotalLabel1.Text) * 积分比率

                        If My.Settings.OrderPuntoSaveToPreNoIncOthers Then
                            zj = (Convert.ToDecimal(Me.SubtotalLabel1.Text) - Convert.ToDecimal(Me.TextBoxOthers.Text)) * 积分比率
                        End If

                        If zj = 0 Then
                            ticket_Class &= vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(Balance)
                        Else
                            ticket_Class &= vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & "  +" & zj & "  " & multi_leng_str.Total_ticket_txt & ":" & FormatNumber_SaleDiamelBits(Balance)
                        End If

                    End If
                Catch ex As Exception

                End Try
                Try
                    If My.Settings.OrdersPunto AndAlso
                    SalesStatus = "已结账" AndAlso
                    VIPID IsNot Nothing AndAlso
                    My.Settings.OrderPuntoRate > 0 Then

                        Try
                            ' With RemotePunto, points come from the remote server matched by
                            ' VIPID when VIP_puntoserver_online is set. Otherwise they come from
                            ' the local database by CustomerID, with an offline note. Both divide
                            ' the stored ConsumerOnOrder by OrderPuntoRate with integer division
                            ' after converting to Int64; e.g. 250 \ 100 = 2. A null
                            ' ConsumerOnOrder in the local lookups counts as 0.
                            If My.Settings.RemotePunto Then
                                If Not VIP_puntoserver_online Then
                                    Dim zj = _销售._state.fsql.Select(Of CustomersLite)().Where(Function(x) x.CustomerID = Convert.ToInt32(Label_CID.Text)).First(Function(x) x.ConsumerOnOrder).GetValueOrDefault
                                    zj = Convert.ToInt64(zj) \ Convert.ToInt64(My.Settings.OrderPuntoRate)
                                    ticket_Class &= vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.LocalAccount_txt & Int(zj) & multi_leng_str.VIPServeroffline_txt
                                Else
                                    Dim fsql1 = ModuleMain.fsql_Punto()
                                    Try
                                        Dim zjv = fsql1.Select(Of CustomersLite).Where(Function(a) a.VIPID = ModuleMain.VIPID AndAlso a.VIPID.Length > 0).First(Function(a) a.ConsumerOnOrder.Value)
                                        zjv = Convert.ToInt64(zjv) \ Convert.ToInt64(My.Settings.OrderPuntoRate)
                                        ticket_Class &= vbCrLf & "VIP:[" & ModuleMain.VIPID & "] " & LabelCustomer.Text & multi_leng_str.AccountPoint_txt & Int(zjv) & vbCrLf
                                    Catch ex As Exception
                                        ' A failed remote lookup omits the points line and is
                                        ' logged only when DebugDispSQL is set.
                                        If My.Settings.DebugDispSQL Then
                                            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                                        End If
                                    End Try
                                End If
                            Else
                                If My.Settings.OrderPuntoRate > 0 Then
                                    Dim zjv = _销售._state.fsql.Select(Of CustomersLite)().Where(Function(x) x.CustomerID = Convert.ToInt32(Label_CID.Text)).First(Function(x) x.ConsumerOnOrder).GetValueOrDefault
                                    zjv = Convert.ToInt64(zjv) \ Convert.ToInt64(My.Settings.OrderPuntoRate)
                                    ticket_Class &= vbCrLf & "VIP:[" & ModuleMain.VIPID & "] " & LabelCustomer.Text & multi_leng_str.AccountPoint_txt & Int(zjv)
                                End If
                            End If

                        Catch ex As Exception

                        End Try
                    End If
                Catch ex As Exception

                End Try

                ' Voucher part of the main ticket, skipped on a reprint unless the user has
                ' ReportHide or DelDB rights. The test mirrors the footer test above but uses
                ' SubtotalLabel1 and TextBoxOthers instead of pay_info's order amount and others.
                If AuthoritysOld.ReportHide OrElse AuthoritysOld.DelDB OrElse Not IsPay Then

                    Dim 应收金额2 = pay_info.应收
                    Dim 其他 As Decimal = Convert.ToDecimal(Me.TextBoxOthers.Text)
                    Dim 找零金额2 = pay_info.找钱
                    If Not ((Decimal.Parse(SubtotalLabel1.Text) >= 0 AndAlso 应收金额2 >= 0 OrElse 其他 >= 0) AndAlso (Decimal.Parse(SubtotalLabel1.Text) <= 0 OrElse 其他 <= Decimal.Parse(SubtotalLabel1.Text) OrElse pay_info.找钱 <= 0)) OrElse has_vale Then

                        ' With ValeUseOtherTicket, everything built so far is parked in str2 and
                        ' ticket_Class restarts empty, so the voucher lines form a separate text.
                        ' The swap further down puts the main ticket back.
                        If My.Settings.ValeUseOtherTicket Then
                            '代金券分开  2张票
                            str2 = ticket_Class
                            ticket_Class = ""
                        End If

                        Dim Balance As Decimal
                        Try
                            Balance = Convert.ToDecimal(SQL_quiry1($"SELECT   ConsumerOnPurchase FROM      Customers WHERE   (CustomerID = {Convert.ToInt32(Label_CID.Text)})", False, False))
                        Catch ex As Exception

                        End Try


                        ' ImpValeCid1 prints the balance line for every customer; otherwise
                        ' customer 1 is left out.
                        If My.Settings.ImpValeCid1 Then
                            ticket_Class &= vbCrLf & "[ C." & Label_CID.Text & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & ModuleMain.FormatNumber_SaleDiamelBits(Balance) & vbCrLf
                        Else

                            If Not Convert.ToInt32(Label_CID.Text) = 1 Then
                                ticket_Class &= vbCrLf & "[ C." & Label_CID.Text & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & ModuleMain.FormatNumber_SaleDiamelBits(Balance) & vbCrLf
                            End If
                        End If

                        ' Voucher amount: a negative subtotal prints its negation (e.g. -15 gives
                        ' 15); otherwise the change from pay_info is printed.
                        If Decimal.Parse(SubtotalLabel1.Text) < 0 OrElse has_vale Then
                            ticket_Class &= multi_leng_str.NO_Voucher_txt & OrderIDTextBox.Text & vbCrLf
                            If Decimal.Parse(SubtotalLabel1.Text) < 0 Then
                                ticket_Class &= multi_leng_str.Voucher_txt & -SubtotalLabel1.Text & " " & My.Settings.Sys_Default_Currency & vbCrLf
                            Else
                                ticket_Class &= multi_leng_str.Voucher_txt & FormatNumber_SaleDiamelBits(pay_info.找钱) & "  " & My.Settings.Sys_Default_Currency & vbCrLf
                            End If
                            If Not My.Settings.ValeNoPrnSignaturestamp Then
                                ticket_Class &= multi_leng_str.Voucher1_txt & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
                                ticket_Class &= multi_leng_str.Voucher1_txt & vbCrLf
                            End If
                            ' Voucher barcode: "d" + order ID, but an ID shorter than 3 characters
                            ' becomes "D00" + ID, e.g. 7 gives D007. barcodeNo is cleared after
                            ' the last copy only when a separate voucher ticket prints.
                            If My.Settings.OrderUseSerialValeNO Then
                                barcodeNo = "d" & Me.OrderIDTextBox.Text
                                Try
                                    If OrderIDTextBox.Text.Length < 3 Then
                                        barcodeNo = "D00" & OrderIDTextBox.Text
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If
                End If

                ' The config value is converted from its string to Boolean, so it has to read as
                ' True or False. A one-character ID gets a leading zero, e.g. 7 becomes 07.
                ' barcodeFoot is reset once the main ticket has printed.
                If ConfigLocalOld.cfgs("TicketFootPrintOrderIdBarcode").ToString Then
                    ModuleMain.barcodeFoot = OrderIDTextBox.Text
                    Try
                        If OrderIDTextBox.Text.Length < 2 Then
                            ModuleMain.barcodeFoot = "0" & OrderIDTextBox.Text
                        End If
                    Catch ex As Exception

                    End Try
                End If

                '/////////////////////////////////////备注
                ticket_Class &= vbCrLf

                ' Transfer tickets get a closing line naming the receiving customer.
                If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                    ticket_Class &= multi_leng_str.TrasToOtherShop_txt & "[" & Me.Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf
                End If

                ' Swap back: ticket_Class receives the main ticket and str2 the voucher lines,
                ' which print as a second ticket with foot_txt_Vale appended.
                If str2.Length > 0 Then
                    Dim 第1张票 = ticket_Class
                    ticket_Class = str2
                    str2 = 第1张票
                End If

            Catch ex As Exception

            End Try


        Catch ex As Exception
            ' Reached only by errors that no inner handler caught; setting res to False stops
            ' every later PrintTicket call.
            MsgBox("Ticket Details", vbInformation, "Sale")
            res = False
        End Try


        Dim ticket_orderWithGuid = ""
        Try
            ' When TicketWithGuid is set, the order's sn is loaded and passed to each PrintTicket
            ' call, including the gift and voucher slips; otherwise an empty string is passed.
            If ConfigLocalOld.cfgs("TicketWithGuid") IsNot Nothing AndAlso ConfigLocalOld.cfgs("TicketWithGuid").ToString Then
                ticket_orderWithGuid = _销售._state.fsql.Select(Of OrdersLite)().Where(Function(a) a.OrderID = Convert.ToInt32(OrderIDTextBox.Text)).First(Function(a) a.sn)
            End If
            ' _printService receives the finished main text and the order ID before any copy is
            ' printed.
            _销售._printService.处理票脚(ticket_Class, Convert.ToInt32(OrderIDTextBox.Text))
            ' A gift reprint skips the main ticket. AlbaranP sets the number of copies; a value of
            ' zero or less prints none.
            If Not pay_info.重打礼品单 Then
                For index1 = 1 To Convert.ToInt32(My.Settings.AlbaranP)
                    ' OrderSaveTime overwrites the order date label with the required date before
                    ' each copy.
                    If My.Settings.OrderSaveTime Then
                        OrderDateLabel1.Text = RequiredDateLabel.Text
                    End If
                    If My.Settings.prnLPT Then
                        If res Then FormTicketLPT.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                        If str2.Length > 0 Then
                            ' The voucher ticket gets the voucher footer appended. barcodeNo is
                            ' cleared after the last copy.
                            If res Then FormTicketLPT.PrintTicket(str2 & vbCrLf & My.Settings.foot_txt_Vale, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                            If index1 = Convert.ToInt32(My.Settings.AlbaranP) Then barcodeNo = ""
                        End If
                    Else
                        ' Preview shows the text in FormPrintPreview instead of printing. The
                        ' voucher text, when present, then replaces it in the same box.
                        If My.Settings.PRINT_PREVIEW Then
                            FormPrintPreview.Show()
                            FormPrintPreview.RichTextBox1.Text = ""
                            FormPrintPreview.RichTextBox1.Text = ticket_Class
                        Else
                            If res Then FormTicketHead.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                        End If
                        If str2.Length > 0 Then
                            If My.Settings.PRINT_PREVIEW Then
                                FormPrintPreview.Show()
                                FormPrintPreview.RichTextBox1.Text = ""
                                FormPrintPreview.RichTextBox1.Text = str2 & vbCrLf & My.Settings.foot_txt_Vale
                            Else
                                If res Then FormTicketHead.PrintTicket(str2 & vbCrLf & My.Settings.foot_txt_Vale, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                            End If

                            If index1 = Convert.ToInt32(My.Settings.AlbaranP) Then barcodeNo = ""
                        End If
                    End If
                Next
            End If

            barcodeFoot = ""
        Catch ex As Exception

        End Try

        Try
            ' Pending-amount copy. It recomputes the reprint difference as formatted text and
            ' compares that with 0 through late conversion. When the difference is negative and
            ' Order_Out_Pedido is set, a client line is appended to the main ticket and the whole
            ' ticket is printed again through FormTicketHead, whatever prnLPT says, with no sn.
            If Decimal.Parse(SubtotalLabel1.Text) > 0 Then

                Dim chazhi_str = FormatNumber_SaleDiamelBits(Decimal.Parse(TextBoxVISA.Text) + Decimal.Parse(TextBoxOthers.Text) + If(IsNumeric(TextBoxBank.Text, False), Convert.ToDecimal(TextBoxBank.Text), 0) + Decimal.Parse(TextBoxPay.Text) - Decimal.Parse(SubtotalLabel1.Text))
                Dim xx_s23 = ticket_Classh.PadRight(Math.Max(0, klw - Len(找零金额标题) - Len(chazhi_str) - 18), " ")

                If chazhi_str < 0 AndAlso My.Settings.Order_Out_Pedido Then '打印未付金额
                    ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|2rC" & multi_leng_str.NO_client_txt & Label_CID.Text & "    " & LabelCustomer.Text & vbCrLf
                    If res Then FormTicketHead.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, "")
                End If
            End If
        Catch ex As Exception

        End Try

        Try


            ' Gift ticket, printed when requested or on a gift reprint. ticket_Class starts over,
            ' and ticket_Classh, which is empty at this point, is refilled with dashes.
            If pay_info.礼品单 OrElse pay_info.重打礼品单 Then

                Dim left_space_max = (klw - 5 - 5 - 3 - 6 - 1)
                If left_space_max < 10 Then left_space_max = 10
                '////////////////////////////////////////////////////////商品Descripcion
                Dim ticket_Class_Product = multi_leng_str.DescribcionGift_txt
                ' The header is padded to klw - 4 and followed by four spaces, so a short header
                ' fills exactly klw; e.g. klw 42 gives 38 + 4.
                ticket_Class_Product = ticket_Class_Product.PadRight(klw - 4, " ")

                ticket_Class = ticket_Class_Product & "    " & vbCrLf
                ticket_Classh = ticket_Classh.PadRight(klw, "-")
                ticket_Class &= ticket_Classh & vbCrLf
                '////////////////////////////////////////////////////////商品清单/////////////////////////////////////////////////////
                FormTicket.Show()
                ' PrintTicket2 renders the gift item lines for the order into TicketNew.
                FormTicket.PrintTicket2(OrderIDTextBox.Text)
                ticket_Class &= FormTicket.TicketNew
                FormTicket.Close()
                ticket_Class &= ticket_Classh & vbCrLf

                ticket_Classh = ""
                Try

                    Dim footxt = My.Settings.foot_txt
                    Dim footxt2 = My.Settings.foot_txt2
                    Dim footxt3 = My.Settings.foot_txt3
                    ' Reference rules match the main footer, with a Copy_txt prefix. Padding is
                    ' applied only when the computed width is positive, and the text is again
                    ' padded to that width, not by it.
                    Dim copy_str = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & Me.AlbaranIDTextBox.Text
                    If My.Settings.NoShowOID Then copy_str = " "
                    If if_fa Then
                        If My.Settings.Use3SerialFacturaID Then
                            使用两套发票_标签展示()
                            copy_str = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & Me.LabelFacOffice.Text
                        Else
                            copy_str = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & Me.FacturaIDTextBox.Text
                        End If
                    End If

                    If (klw - (Len(copy_str)) - Len(multi_leng_str.TicketIvaInclu_txt) > 0) Then
                        copy_str = copy_str.PadRight(klw - (Len(copy_str)) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                    End If

                    If My.Settings.prnLPT Then
                        ' The LPT branch leaves out the "|cA" sequence used by the other branch
                        ' but still writes the leading escape characters.
                        ticket_Class &= Chr(27) & vbCrLf & ClassPrintTicket.EscNew & Chr(27) & "|bC" & multi_leng_str.TicketGift_txt & vbCrLf & copy_str & vbCrLf
                    Else
                        ticket_Class &= Chr(27) & vbCrLf & ClassPrintTicket.EscNew & Chr(27) & "|bC" & Chr(27) & "|cA" & multi_leng_str.TicketGift_txt & vbCrLf & copy_str & vbCrLf
                    End If
                    ticket_Class &= ClassPrintTicket.EscNew & ticket_Classh & vbCrLf
                    ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt & vbCrLf
                    If Not footxt2 = "" Then ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt2 & vbCrLf
                    If Not footxt3 = "" Then ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt3 & vbCrLf

                    ticket_Class &= vbCrLf
                    If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                        ticket_Class &= multi_leng_str.TrasToOtherShop_txt & "[" & Me.Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf
                    End If
                Catch ex As Exception

                End Try

                Try
                    ' Copies follow AlbaranP. In LPT mode with PRINT_PREVIEW set, a message box
                    ' waits before each copy unless this is a gift reprint. Other printers get a
                    ' new FormTicketHead for each copy.
                    For index1 = 1 To Convert.ToInt32(My.Settings.AlbaranP)
                        If My.Settings.prnLPT Then
                            If My.Settings.PRINT_PREVIEW AndAlso Not pay_info.重打礼品单 Then
                                MsgBox("continue ")
                            End If
                            If res Then FormTicketLPT.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                        Else
                            If res Then
                                Dim f2 As New FormTicketHead
                                f2.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                            End If
                        End If
                    Next
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try


        ' Runs when this is not a reprint, or when the user holds ReportHide or DelDB rights.
        If AuthoritysOld.ReportHide OrElse AuthoritysOld.DelDB OrElse Not 已打单据是否为全退 Then
            '代金券分开打印
            Try
                ' Voucher-discount ticket, printed when pay_info.打印代金券 is set and the subtotal is
                ' positive. ClassOrders.CheckVale works out the amount from the subtotal, the
                ' others amount and 不带星号产品合计.
                If pay_info.打印代金券 AndAlso Convert.ToDecimal(SubtotalLabel1.Text) > 0 Then
                    Dim left_space_max = (klw - 5 - 5 - 3 - 6 - 1)
                    ticket_Class = ""
                    ticket_Classh = ticket_Classh.PadRight(klw, "-")
                    Dim 代金券金额 = ClassOrders.CheckVale(Convert.ToDecimal(SubtotalLabel1.Text), Convert.ToDecimal(TextBoxOthers.Text), _静态.不带星号产品合计)
                    Dim 有代金券 = False
                    ' With VoucherPrintAfterCheckout the amount prints with its decimals.
                    ' Otherwise Int drops them, e.g. 7.80 prints 7, and 0.60 gives no voucher at
                    ' all.
                    If ClassOrders._公共.appSetting.VoucherPrintAfterCheckout Then
                        If 代金券金额 <> 0 Then
                            ticket_Class &= ticket_Classh & vbCrLf & multi_leng_str.VoucherDto_txt & FormatNumber_SaleDiamelBits(代金券金额) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                            有代金券 = True
                        End If
                    Else
                        If Int(代金券金额) <> 0 Then
                            ticket_Class &= ticket_Classh & vbCrLf & multi_leng_str.VoucherDto_txt & Int(代金券金额) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                            有代金券 = True
                        End If
                    End If

                    ' The rest of the ticket is built and printed only when there is an amount.
                    If 有代金券 Then
                        ticket_Class &= ticket_Classh & vbCrLf
                        ticket_Classh = ""
                        Try
                            Dim footxt_vale = My.Settings.foot_txt_Vale
                            Dim copy_str = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & Me.AlbaranIDTextBox.Text
                            If My.Settings.NoShowOID Then copy_str = " "
                            If if_fa Then
                                If My.Settings.Use3SerialFacturaID Then
                                    使用两套发票_标签展示()
                                    copy_str = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & Me.LabelFacOffice.Text
                                Else
                                    copy_str = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & Me.FacturaIDTextBox.Text
                                End If
                            End If

                            If (klw - (Len(copy_str)) - Len(multi_leng_str.TicketIvaInclu_txt) > 0) Then
                                copy_str = copy_str.PadRight(klw - (Len(copy_str)) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                            End If

                            If My.Settings.prnLPT Then
                                ticket_Class &= Chr(27) & vbCrLf & Chr(27) & multi_leng_str.TicketVoucherDto_txt & vbCrLf & copy_str & vbCrLf
                                ticket_Class &= Chr(27) & ticket_Classh & vbCrLf
                                ticket_Class &= footxt_vale & vbCrLf
                            Else
                                ticket_Class &= Chr(27) & vbCrLf & ClassPrintTicket.EscNew & Chr(27) & "|bC" & Chr(27) & "|cA" & multi_leng_str.TicketVoucher_txt & vbCrLf & copy_str & vbCrLf
                                ticket_Class &= ClassPrintTicket.EscNew & ticket_Classh & vbCrLf
                                ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt_vale & vbCrLf
                            End If

                            ' With OrderUseSerialValeNO the order ID is printed as the voucher
                            ' number, and barcodeNo becomes "V" + ID, or "V00" + ID for IDs under
                            ' 3 characters. It is not cleared here.
                            If My.Settings.OrderUseSerialValeNO Then
                                ticket_Class &= multi_leng_str.NO_VoucherV_txt & OrderIDTextBox.Text & vbCrLf
                                If Not My.Settings.ValeNoPrnSignaturestamp Then
                                    ticket_Class &= multi_leng_str.Voucher1_txt & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
                                    ticket_Class &= multi_leng_str.Voucher1_txt & vbCrLf
                                End If
                                barcodeNo = "V" & OrderIDTextBox.Text
                                Try
                                    If OrderIDTextBox.Text.Length < 3 Then
                                        barcodeNo = "V00" & OrderIDTextBox.Text
                                    End If
                                Catch ex As Exception

                                End Try
                            End If

                            ticket_Class &= vbCrLf
                            If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                                ticket_Class &= multi_leng_str.TrasToOtherShop_txt & "[" & Me.Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            ' In preview mode a message box appears before each copy, but the copy
                            ' is still printed.
                            For index1 = 1 To Convert.ToInt32(My.Settings.AlbaranP)
                                If My.Settings.PRINT_PREVIEW Then
                                    MsgBox("continue ")
                                End If
                                If My.Settings.prnLPT Then
                                    If res Then FormTicketLPT.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                                Else
                                    If res Then FormTicketHead.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                    End If
                End If
            Catch ex As Exception

            End Try

            Try
                ' Promotional text is sent straight to DirectPrint_Port through the ESC/POS
                ' helper, independent of ticket_Class and res.
                If My.Settings.TickADEnable Then
                    DORVOLIO.Class_ESC_POS.Prn_txt(ConfigLocalOld.cfgs("TickADText").ToString, "", "", "", "", My.Settings.DirectPrint_Port, "9100", False, False, False, False)
                End If
            Catch ex As Exception

            End Try
        End If


        ' Auto gift runs only when not a reprint and the subtotal is strictly above the configured
        ' threshold. Its body builds and prints the gift ticket, unless one was asked for
        ' (礼品单 or 重打礼品单) and printed above.
        If Not 已打单据是否为全退 AndAlso ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicket").ToString Then
            ' The threshold is read from config text. The toast shows whenever the threshold is
            ' exceeded, even when the body then prints nothing.
            If Decimal.Parse(SubtotalLabel1.Text) > Convert.ToDecimal(ConfigLocalOld.cfgs("OrdersAutoPrintGiftTicketValue").ToString) Then
                Me.Toast("自动出礼品兑换单", Rookie.Component.AlertType.Success)
                Try
                    ' Builds the same gift ticket as above from scratch. ticket_Classh is refilled
                    ' with dashes because earlier steps may have left it empty.
                    If Not (pay_info.礼品单 OrElse pay_info.重打礼品单) AndAlso Convert.ToDecimal(SubtotalLabel1.Text) > 0 Then
                        Dim left_space_max = (klw - 5 - 5 - 3 - 6 - 1)
                        ticket_Class = multi_leng_str.DescribcionGift_txt.PadRight(klw - 4, " ") & "    " & vbCrLf
                        ticket_Classh = ticket_Classh.PadRight(klw, "-")
                        ticket_Class &= ticket_Classh & vbCrLf
                        FormTicket.Show()
                        FormTicket.PrintTicket2(OrderIDTextBox.Text)
                        ticket_Class &= FormTicket.TicketNew
                        FormTicket.Close()

                        ticket_Class &= ticket_Classh & vbCrLf
                        ticket_Classh = ""
                        Try
                            Dim footxt = My.Settings.foot_txt
                            Dim footxt2 = My.Settings.foot_txt2
                            Dim footxt3 = My.Settings.foot_txt3
                            Dim copy_str = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & Me.AlbaranIDTextBox.Text
                            If My.Settings.NoShowOID Then copy_str = " "
                            If if_fa Then
                                If My.Settings.Use3SerialFacturaID Then
                                    使用两套发票_标签展示()
                                    copy_str = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & Me.LabelFacOffice.Text
                                Else
                                    copy_str = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & Me.FacturaIDTextBox.Text
                                End If
                            End If

                            If (klw - (Len(copy_str)) - Len(multi_leng_str.TicketIvaInclu_txt) > 0) Then
                                copy_str = copy_str.PadRight(klw - (Len(copy_str)) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                            End If

                            If My.Settings.prnLPT Then
                                ticket_Class &= Chr(27) & vbCrLf & ClassPrintTicket.EscNew & Chr(27) & "|bC" & multi_leng_str.TicketGift_txt & vbCrLf & copy_str & vbCrLf
                            Else
                                ticket_Class &= Chr(27) & vbCrLf & ClassPrintTicket.EscNew & Chr(27) & "|bC" & Chr(27) & "|cA" & multi_leng_str.TicketGift_txt & vbCrLf & copy_str & vbCrLf
                            End If
                            ticket_Class &= ClassPrintTicket.EscNew & ticket_Classh & vbCrLf
                            ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt & vbCrLf
                            If Not footxt2 = "" Then ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt2 & vbCrLf
                            If Not footxt3 = "" Then ticket_Class &= Chr(27) & "|bC" & Chr(27) & "|cA" & footxt3 & vbCrLf

                            ticket_Class &= vbCrLf
                            If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                                ticket_Class &= multi_leng_str.TrasToOtherShop_txt & "[" & Me.Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf
                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            ' Same copy loop as the voucher ticket: in preview mode a message box
                            ' appears before each copy, then the copy prints.
                            For index1 = 1 To Convert.ToInt32(My.Settings.AlbaranP)
                                If My.Settings.PRINT_PREVIEW Then
                                    MsgBox("continue ")
                                End If
                                If My.Settings.prnLPT Then
                                    If res Then FormTicketLPT.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                                Else
                                    If res Then FormTicketHead.PrintTicket(ticket_Class, OrderDateLabel1.Text, OrderDateLabel1.Text, if_fa, 0, ticket_orderWithGuid)
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                    End If
                Catch ex As Exception

                End Try

            End If
        End If


    End Sub


End Class
End Namespace
