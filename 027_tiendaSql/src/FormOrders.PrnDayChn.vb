' Builds the plain-text receipt for the order shown on FormOrders and sends it to a print preview,
' a Pi cloud printer, PrintDocument1 or the preview form's print button. It then optionally prints
' a gift copy, a discount-voucher slip and a configured advert text. All text goes into one
' growing string, prn_head: a header of company data, date and machine name, then the customer,
' item lines taken from FormTicket, totals, payments, account and point balances, and footer
' lines. The company-name line goes to _销售.prn_string_head, and the header up to the machine name
' is saved in _销售.prn_string_head2, so the gift and voucher slips can reuse it after prn_head is
' rebuilt. Printing through PrintDocument1 is serialized with the shared IsOPOSPrinting flag, and
' _销售.prn_string carries the text to that path.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Threading
Imports DORVOLIO.Login
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Print
Imports DORVOLIO.vb
Imports DORVOLIO.views
Imports FreeSql
Imports RookieControls
Imports RookieControls.Notifications
Imports tienda_Sql.Win.Util

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits Form


#Region "其他业务代码"


    ''' <summary>
    ''' pay_info says how the order was paid and which extra slips to print. When it is omitted a
    ''' fresh Pay_Information is used, so every later read of its members works on an object. Most
    ''' steps sit in their own Try blocks, so a failing section is left out of the receipt while the
    ''' rest still prints.
    ''' </summary>
    Private Sub PrnDayChn(Optional pay_info As Pay_Information = Nothing)

        If pay_info Is Nothing Then
            pay_info = New Pay_Information
        End If
        Dim Ok_puntoInspos As Boolean = False
        ' OrderPuntoSaveToPreRate is stored as a percentage, and dividing by 100 gives the
        ' fraction of the subtotal credited to a VIP account further down. For example, a setting
        ' of 5 gives 0.05.
        Dim Puntochege_ As Decimal = CDec(My.Settings.OrderPuntoSaveToPreRate) / 100
        Dim ShowFac As Boolean = False 'if FacturaID>0 in FacturaIDTextBox
        Try
            ' ShowFac marks the order as invoiced. It turns true only when FacturaIDTextBox holds
            ' text other than "" and "0". It later decides whether the tax number, the customer
            ' block and the invoice number are printed.
            If FacturaIDTextBox.Text <> "0" Then
                If FacturaIDTextBox.Text <> "" Then
                    ShowFac = True
                End If
            End If
        Catch ex As Exception
            ' Errors are written to the log only when DebugDispSQL is on, and the same pattern
            ' follows every guarded step below.
            If My.Settings.DebugDispSQL Then
                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
            End If
        End Try
        Dim toto2 As String
        ' toto2 is the caption for the change line. It starts as the change label and may be
        ' switched to the voucher-ID label in the payment section.
        toto2 = multi_leng_str.change_txt
        ' Cambio_pos is raised when change is issued as a voucher instead of cash, and it makes
        ' the voucher block near the end print the change amount.
        Dim Cambio_pos As Boolean = False
        Dim Subtotal_str As String
        ' Subtotal_str is the formatted subtotal for the Total line. The currency name is appended
        ' for every currency setting except "Euros".
        If My.Settings.Sys_Default_Currency = "Euros" Then
            Subtotal_str = FormatNumber_SaleDiamelBits(SubtotalLabel1.Text)
        Else
            Subtotal_str = FormatNumber_SaleDiamelBits(SubtotalLabel1.Text) & "  " & My.Settings.Sys_Default_Currency
        End If
        Dim ok_prn As Boolean = True
        ' PP is the number of printable characters per line. Values below 5 are raised to 5 before
        ' any width arithmetic uses it.
        Dim PP As Integer = CInt(My.Settings.PrnOneLineWords)
        If PP < 5 Then PP = 5
        Dim prn_head As String = ""
        Dim cut_lines As String = ""
        cut_lines = cut_lines.PadRight((PP + 19), "-")
        cut_lines = "----------------------------------------------------------"
        Dim cut_lines_B As String = ""
        cut_lines_B = cut_lines_B.PadRight((PP - 5), "=")

        cut_lines_B = "================================="
        ' For a Pi printer with a serial, both rules are exactly PP characters wide. Otherwise a
        ' non-zero ChnTicketCusSpace selects shorter fixed rules, and any other setup keeps the
        ' fixed 58-dash and 33-equals rules set above.
        If My.Settings.DirectPrint_Port = "Pi" AndAlso My.Settings.PrinterPiSerial.Length > 0 Then
            cut_lines = "-"
            cut_lines = cut_lines.PadRight(PP, "-")
            cut_lines_B = "="
            cut_lines_B = cut_lines_B.PadRight(PP, "=")

        ElseIf My.Settings.ChnTicketCusSpace <> 0 Then
            cut_lines = "-----------------------------------"
            cut_lines_B = "================================="

        End If

        'Cabezera del TICKET
        Dim CompanyName As String = My.Settings.CompanyName
        Dim CompanyName2 As String = My.Settings.CompanyName2
        Dim TaxNo As String = My.Settings.CIF_text & " " & My.Settings.TaxNo
        Dim CompanyAdress As String = My.Settings.Adress
        Dim CompanyCity As String = My.Settings.City
        Dim CompanyRegion As String = My.Settings.Region
        Dim CompanyPostalCode As String = My.Settings.PostalCode
        Dim CompanyPhone As String = My.Settings.Phone
        Dim CompanyFax As String = My.Settings.Fax
        ' RequiredDateLabel must hold text convertible to Date. This conversion and the two ID
        ' conversions further down sit outside any Try, so bad text ends the whole method with an
        ' exception.
        Dim RequiredDate As Date = RequiredDateLabel.Text
        Dim DateStr As String
        DateStr = ""

        Dim OrderDetailsDate As String
        OrderDetailsDate = ""
        Try
            ' DateFormat picks the date layout: 2 uses the full date with short time, 1 the
            ' general short date and time, and 0 a day/month/year layout. Any other value leaves
            ' DateStr empty.
            Select Case My.Settings.DateFormat
                Case 2

                    DateStr = Format(RequiredDate, "f")

                Case 1

                    DateStr = Format(RequiredDate, "g")

                Case 0

                    If (My.Settings.OrderSaveTime) = True Then
                        ' Hour and a zero-padded minute are appended by hand, so 9:05 prints as
                        ' "9:05". Replace turns a culture date separator of "-" back into "/",
                        ' because "/" in the format string is replaced by the culture's separator.
                        DateStr = Format(RequiredDate, "d/M/yyyy") & "  " & RequiredDate.Hour & ":" & RequiredDate.Minute.ToString.PadLeft(2, "0")
                        DateStr = DateStr.Replace("-", "/")
                    Else

                        DateStr = Format(RequiredDate, "d/M/yyyy")
                        DateStr = DateStr.Replace("-", "/")
                    End If

            End Select

        Catch exd As Exception
            If My.Settings.DebugDispSQL Then
                Config_log(DsDebug("") & vbCrLf & exd.Message, True, 0)
            End If

        End Try


        ' prnCapitularFactura selects the header layout. In this method it is 0 for the full
        ' company block, or 5 when TicketPrintHead1 is off, which leaves only a blank first line.
        Dim prnCapitularFactura As Integer = 0
        Try

            If My.Settings.TicketPrintHead1 = False Then
                prnCapitularFactura = 5
            End If
            Select Case prnCapitularFactura


                Case 0
                    ' The company name is kept apart in _销售.prn_string_head, which the preview and
                    ' Pi paths print before prn_head. prn_head itself starts with the optional
                    ' second name.
                    _销售.prn_string_head = (CompanyName & vbCrLf)
                    ' The second company name is printed when PrnHead2 is on and the name is not
                    ' empty. With PrnHead2WhenFac set, it also needs ShowFac.
                    If My.Settings.PrnHead2 Then
                        If My.Settings.PrnHead2WhenFac Then
                            If ShowFac = True Then
                                If CompanyName2 <> "" Then
                                    prn_head = (CompanyName2 & vbCrLf)
                                End If
                            End If
                        Else
                            If CompanyName2 <> "" Then
                                prn_head = (CompanyName2 & vbCrLf)

                            End If
                        End If
                    End If
                    ' The tax number appears on invoiced orders, or whenever PrnNifAlways is on.
                    If ShowFac = True OrElse My.Settings.PrnNifAlways Then
                        prn_head += (TaxNo & vbCrLf)
                    End If
                    prn_head += (CompanyAdress & "," & CompanyCity & vbCrLf)
                    prn_head += (CompanyPostalCode & " " & CompanyRegion & vbCrLf)
                    Try
                        ' Phone and fax share one line, and each part is added only when its
                        ' setting has text. The line break after them closes the line either way.
                        If CompanyPhone.Length > 0 Then
                            prn_head += ("Tel. " & CompanyPhone)
                        End If

                    Catch ex As Exception
                        If My.Settings.DebugDispSQL Then
                            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                        End If

                    End Try
                    Try
                        If CompanyFax.Length > 0 Then
                            prn_head += ("  Fax. " & CompanyFax)
                        End If
                    Catch ex As Exception
                        If My.Settings.DebugDispSQL Then
                            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                        End If

                    End Try
                    prn_head += (vbCrLf)

                Case 1
                    _销售.prn_string_head = (CompanyName & vbCrLf)
                    If My.Settings.PrnHead2 Then
                        If My.Settings.PrnHead2WhenFac Then
                            If ShowFac = True Then
                                If CompanyName2 <> "" Then
                                    prn_head = (CompanyName2 & vbCrLf)
                                End If
                            End If
                        Else
                            If CompanyName2 <> "" Then
                                prn_head = (CompanyName2 & vbCrLf)

                            End If
                        End If
                    End If

                Case 2
                    _销售.prn_string_head = (CompanyName & vbCrLf)

                    If My.Settings.PrnHead2 Then
                        If My.Settings.PrnHead2WhenFac Then
                            If ShowFac = True Then
                                If CompanyName2 <> "" Then
                                    prn_head = (CompanyName2 & vbCrLf)
                                End If
                            End If
                        Else
                            If CompanyName2 <> "" Then
                                prn_head = (CompanyName2 & vbCrLf)

                            End If
                        End If
                    End If
                    If ShowFac = True OrElse My.Settings.PrnNifAlways Then
                        prn_head += (TaxNo & vbCrLf)
                    End If
                Case 5
                    ' Case 5 puts no company data into prn_head. Only the blank first line and the
                    ' common tail below are printed.
                    _销售.prn_string_head = ("  " & vbCrLf)

            End Select
            prn_head += (vbCrLf)
        Catch ex As Exception
            ' A failure while assembling the header shows a message but does not stop the ticket.
            ' Whatever header text was built so far is kept.
            MsgBox("POS Ticket Head", vbCritical, "Venta")
            If My.Settings.DebugDispSQL Then
                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
            End If
        End Try
        ' Every layout ends with the equals rule, the date and the machine name.
        prn_head += (cut_lines_B & vbCrLf)
        prn_head += (multi_leng_str.date_txt & ": " & DateStr)
        prn_head += (vbCrLf)

        prn_head += ("Imp.: " & System.Environment.MachineName & vbCrLf)
        ' This snapshot is the header that the gift and voucher slips prepend later. It must be
        ' taken here, before the customer and item lines are added.
        _销售.prn_string_head2 = prn_head

        Dim customerID_ As Integer
        Dim OrderID_ As Integer
        ' customerID_ feeds the balance lookups below, and OrderID_ feeds the quantity sum and the
        ' Pi item printing.
        customerID_ = Convert.ToInt32(Label_CID.Text)
        OrderID_ = Convert.ToInt32(OrderIDTextBox.Text)
        ' The customer block is printed only for invoiced orders with PrnTicketFac on, and never
        ' for customer ID 1. Its data is copied from the controls of FormCustomerDetails, which is
        ' opened with Edit_CustomerID set and closed afterwards. An error skips the rest of the
        ' block.
        If ShowFac = True AndAlso My.Settings.PrnTicketFac Then
            If Not customerID_ = 1 Then
                Try
                    FormCustomerDetails.Edit_CustomerID = Convert.ToInt32(Label_CID.Text)
                    FormCustomerDetails.Show()
                    prn_head += (multi_leng_str.client_txt & vbCrLf)

                    prn_head += (FormCustomerDetails.CompanyNameTextBox.Text & vbCrLf)
                    prn_head += (multi_leng_str.TaxNo_txt & FormCustomerDetails.TaxNumberTextBox.Text)
                    prn_head += ("   Tels. " & FormCustomerDetails.PhoneTextBox.Text & vbCrLf)
                    prn_head += (FormCustomerDetails.AddressTextBox.Text & " " & FormCustomerDetails.AddressNumberTextBox.Text & " " & FormCustomerDetails.ComboBoxCity.Text)
                    prn_head += (" " & FormCustomerDetails.ComboBoxRegion.Text & " " & FormCustomerDetails.PostalCodeTextBox.Text & vbCrLf & cut_lines_B & vbCrLf)
                    FormCustomerDetails.Close()
                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then
                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                    End If

                End Try

            End If
        End If


        Try
            Dim DescripcioN As Integer = CInt(PP - 5 - 5 - 3 - 6 - 1 + My.Settings.ChnTicketCusSpace)
            If DescripcioN < 0 Then DescripcioN = 0
            Dim Head_d As String = "Can.    Descripcion"

            If My.Settings.TicketCantDemil Then Head_d = "Can.        Descripcion"
            Head_d = Head_d.PadRight((PP - 4 - 4), " ")
            prn_head += (Head_d & "Suma" & vbCrLf)
            prn_head += (cut_lines & vbCrLf)
            Try

                ' FormTicket formats the item lines and exposes them in TicketNew. A Pi printer
                ' with a serial gets the numeric order ID through PrintTicket, and all other
                ' setups get the text ID through PrintTicketCHN. On error the form is closed and
                ' the receipt goes on without item lines.
                FormTicket.Show()
                If My.Settings.DirectPrint_Port = "Pi" Then
                    If My.Settings.PrinterPiSerial.Length > 0 Then
                        FormTicket.PrintTicket(OrderID_)
                    Else
                        FormTicket.PrintTicketCHN(OrderIDTextBox.Text)
                    End If

                Else

                    FormTicket.PrintTicketCHN(OrderIDTextBox.Text)
                End If
                prn_head += (FormTicket.TicketNew)

                FormTicket.Close()

            Catch ex As Exception

                FormTicket.Close()
                If My.Settings.Debug Then MsgBox("TicketChn Details Err: " & ex.Message)
                If My.Settings.DebugDispSQL Then
                    Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                End If
            End Try
            ' After the closing rule, cut_lines is emptied. From here on it serves as an empty
            ' string from which PadRight builds runs of spaces.
            prn_head += (cut_lines & vbCrLf)
            cut_lines = ""
            ' With Use3Units, the package counts in the Bultos2nd column are summed over all grid
            ' rows except the last. A cell that cannot be added is skipped.
            If My.Settings.Use3Units = True Then
                Dim Bultos_Total As Integer = 0
                For i As Integer = 0 To Me.Order_DetailsDataGridView.RowCount - 2
                    With Me.Order_DetailsDataGridView.Rows(i)
                        Try
                            Bultos_Total += .Cells("Bultos2nd").Value
                        Catch ex As Exception
                            If My.Settings.DebugDispSQL Then
                                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                            End If

                        End Try
                    End With

                Next
                prn_head += (multi_leng_str.bultosTotal_txt & Bultos_Total & vbCrLf)
            End If

            Try

                ' For language "1", the item count comes from QuantityTotalLabel1, padded by PP
                ' minus the label lengths minus 18. Language "5" prints no count line. All other
                ' languages print the sum of Quantity read from Order Details for this order. A
                ' negative padding width makes PadRight throw, and the Catch then drops the line.
                If My.Settings.PrnTicketCountTotal = True Then
                    cut_lines = ""
                    Dim herb1 As String
                    Dim herb As String = multi_leng_str.QtyTotal_str & FormatNumber_SaleDiamelBits(SQL_quiry1("SELECT  sum([Quantity]) as [Quantity]  FROM [Order Details] where [OrderID]=" & OrderID_, True, False))
                    If My.Settings.PrintTicketLang1 = "1" Then
                        herb1 = cut_lines.PadRight((PP - Len(multi_leng_str.itemS) - Len(QuantityTotalLabel1.Text) - 18), " ")
                        prn_head += (ClassPrintTicket.EscNew & multi_leng_str.itemS & herb1 & QuantityTotalLabel1.Text & vbCrLf & vbCrLf)
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        prn_head += (herb & vbCrLf & vbCrLf)
                    End If
                End If

            Catch ex As Exception
                If My.Settings.DebugDispSQL Then
                    Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                End If

            End Try
            Try
                If My.Settings.prnTicketFootDto Then
                    ' The discount line appears only when prnTicketFootDto is on and LabelDTO is
                    ' non-zero. For language "1" it is indented and aligned like the total lines.
                    ' Otherwise the caption and value are right-aligned in half the line width;
                    ' CInt rounds half to even, so PP 33 gives width 16.
                    If Not CDbl(LabelDTO.Text) = 0 Then
                        Dim herb As String = multi_leng_str.DTO_txt & LabelDTO.Text
                        If My.Settings.PrintTicketLang1 = "1" Then
                            cut_lines = ""
                            herb = cut_lines.PadRight((PP - Len(multi_leng_str.REM_txt) - Len(FormatNumber_SaleDiamelBits(LabelDTO.Text)) - 18), " ")
                            prn_head += (ClassPrintTicket.EscNew & "              " & multi_leng_str.REM_txt & herb & FormatNumber_SaleDiamelBits(LabelDTO.Text) & vbCrLf)
                        ElseIf My.Settings.PrintTicketLang1 = "5" Then
                        Else
                            herb = herb.PadLeft(CInt(PP / 2), " ")
                            prn_head += (herb & vbCrLf)
                        End If
                    End If
                End If

            Catch ex As Exception
                If My.Settings.DebugDispSQL Then
                    Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                End If

            End Try

            Try

                ' The gap before the amount is PP minus the caption and amount lengths, minus 18
                ' for the fixed indents, plus ChnTicketCusSpace, and never below 0. With PP 42, a
                ' 5-character subtotal and no extra space, it is 42 - 5 - 5 - 18 = 14 spaces. The
                ' same gap herb is reused by the VISA and bank lines.
                Dim lines2 As Integer = CInt(PP - Len("Total") - Len(Subtotal_str) - 18 + My.Settings.ChnTicketCusSpace)

                If lines2 < 0 Then lines2 = 0
                Dim herb As String = cut_lines.PadRight(lines2, " ")
                prn_head += ("               Total    " & herb & Subtotal_str & vbCrLf)

                ' The payment breakdown, including the change line, is printed only when pay_info
                ' names a payment method.
                If Not pay_info.本单付款方式 = "" Then
                    If Not CDbl(TextBoxVISA.Text) = 0 Then

                        prn_head += ("               VISA   " & herb & FormatNumber_SaleDiamelBits(TextBoxVISA.Text) & vbCrLf)

                    End If
                    ' A positive TextBoxOthers amount prints as an other-payment line showing
                    ' pay_info.其他. A negative one prints with the voucher caption and the text box
                    ' value itself.
                    If CDbl(TextBoxOthers.Text) > 0 Then
                        lines2 = PP - Len(multi_leng_str.pay4others_txt) - Len(FormatNumber_SaleDiamelBits(pay_info.其他)) - 18
                        If lines2 < 0 Then lines2 = 0
                        Dim herb1 As String = cut_lines.PadRight(lines2, " ")
                        prn_head += ("               " & multi_leng_str.pay4others_txt & herb1 & FormatNumber_SaleDiamelBits(pay_info.其他) & vbCrLf)
                    ElseIf CDbl(TextBoxOthers.Text) < 0 Then
                        lines2 = PP - Len(multi_leng_str.vale_txt) - Len(FormatNumber_SaleDiamelBits(pay_info.其他)) - 18
                        If lines2 < 0 Then lines2 = 0
                        Dim herb1 As String
                        Try
                            herb1 = cut_lines.PadRight(lines2, " ")
                            prn_head += ("               " & multi_leng_str.vale_txt & herb1 & FormatNumber_SaleDiamelBits(TextBoxOthers.Text) & vbCrLf)
                        Catch ex As Exception
                            herb1 = " "
                            If My.Settings.DebugDispSQL Then
                                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                            End If

                        End Try

                    End If
                    If Not CDbl(TextBoxBank.Text) = 0 Then
                        ' Outside the prnLPT setting, the bank line is prefixed with
                        ' ClassPrintTicket.EscNew like the other aligned lines.
                        If Not My.Settings.prnLPT Then
                            prn_head += (ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4banco_txt & herb & FormatNumber_SaleDiamelBits(TextBoxBank.Text) & vbCrLf)
                        ElseIf My.Settings.prnLPT Then
                            prn_head += ("              " & multi_leng_str.pay4banco_txt & herb & FormatNumber_SaleDiamelBits(TextBoxBank.Text) & vbCrLf)
                        End If
                    End If

                    Try
                        ' The cash line is printed when pay_info.现金 is non-zero. Its gap is
                        ' computed like the Total gap, but without ChnTicketCusSpace.
                        If Not pay_info.现金 = 0 Then
                            lines2 = PP - Len(multi_leng_str.pay4cash_txt) - Len(FormatNumber_SaleDiamelBits(pay_info.现金)) - 18
                            If lines2 < 0 Then lines2 = 0
                            Dim herb2 As String = cut_lines.PadRight(lines2, " ")

                            prn_head += ("               " & multi_leng_str.pay4cash_txt & herb2 & FormatNumber_SaleDiamelBits(pay_info.现金) & vbCrLf)

                        End If

                    Catch ex As Exception
                        If My.Settings.DebugDispSQL Then
                            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                        End If

                    End Try
                    Dim Change_cash As String = FormatNumber_SaleDiamelBits(pay_info.找钱)
                    ' This covers the case where the other-payment amount exceeds a positive
                    ' subtotal and change is due, for example subtotal 30, 其他 50 and 找钱 20. With
                    ' _静态.OrdersValeNoDevulveEfectivo set, the caption switches to the voucher-ID
                    ' label and Cambio_pos is raised.
                    If Convert.ToDecimal(SubtotalLabel1.Text) > 0 AndAlso
                        pay_info.其他 > Convert.ToDecimal(SubtotalLabel1.Text) AndAlso pay_info.找钱 > 0 Then
                        If _静态.OrdersValeNoDevulveEfectivo Then
                            toto2 = multi_leng_str.TransVoucherID_txt
                            Cambio_pos = True
                        Else
                            toto2 = multi_leng_str.change_txt
                        End If
                    Else
                        toto2 = multi_leng_str.change_txt
                    End If
                    lines2 = PP - Len(toto2) - Len(Change_cash) - 18
                    If lines2 < 0 Then lines2 = 0
                    Dim herb3 As String = cut_lines.PadRight(lines2, " ")
                    ' The change line is left out when the formatted change reads "0.00".
                    If Change_cash <> "0.00" Then
                        prn_head += ("               " & toto2 & herb3 & Change_cash & vbCrLf & vbCrLf)
                    End If

                End If
            Catch ex As Exception
                If My.Settings.DebugDispSQL Then
                    Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                End If

            End Try

            ' The tax breakdown from _单据合计处理.小票打印税率计算 is added only with the full header layout.
            If My.Settings.TicketPrintHead1 Then
                Try
                    prn_head += (_单据合计处理.小票打印税率计算())
                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then
                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                    End If

                End Try


            End If
            Try
                Dim Pie1 As String = My.Settings.foot_txt
                Dim Pie2 As String = My.Settings.foot_txt2
                Dim Pie3 As String = My.Settings.foot_txt3
                ' By default the footer shows the number from AlbaranIDTextBox. Invoiced orders
                ' show the invoice number instead. It comes from LabelFacOffice after 使用两套发票_标签展示
                ' runs when Use3SerialFacturaID is on, and from FacturaIDTextBox otherwise.
                Dim Ind_albaran_en_tk4 As String = multi_leng_str.menber_number_txt & " " & AlbaranIDTextBox.Text
                If ShowFac = True Then
                    If My.Settings.Use3SerialFacturaID Then
                        使用两套发票_标签展示()
                        Ind_albaran_en_tk4 = multi_leng_str.InvoiceID_txt & ": " & LabelFacOffice.Text
                    Else
                        Ind_albaran_en_tk4 = multi_leng_str.InvoiceID_txt & ": " & FacturaIDTextBox.Text
                    End If

                End If

                ' PadRight takes a total width, so the reference is widened to PP minus its own
                ' length minus the suffix length. With PP 40, a 12-character reference and a
                ' 10-character suffix, it becomes 18 characters. When that width is not positive,
                ' the text is left as it is.
                If (PP - Len(Ind_albaran_en_tk4) - Len(multi_leng_str.TicketIvaInclu_txt)) > 0 Then
                    Ind_albaran_en_tk4 = Ind_albaran_en_tk4.PadRight(PP - Len(Ind_albaran_en_tk4) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                End If
                prn_head += (vbCrLf & Ind_albaran_en_tk4 & multi_leng_str.TicketIvaInclu_txt & vbCrLf)
                ' cut_lines is empty here, so this adds a blank line before the footer texts. The
                ' second and third footer texts are skipped when empty.
                prn_head += (cut_lines & vbCrLf)
                prn_head += (Pie1 & vbCrLf)
                If (Not Pie2 = "") Then
                    prn_head += (Pie2 & vbCrLf)
                End If
                If (Not Pie3 = "") Then
                    prn_head += (Pie3 & vbCrLf)
                End If
                Dim lblstatus As String = TextBoxStatus.Text
                Try
                    ' Prepaid-account customers outside OrderPuntoSaveToPre mode get their
                    ' ConsumerOnPurchase balance printed. If the lookup fails, the balance shows
                    ' as 0.
                    If pay_info.使用客户预付款 AndAlso Not My.Settings.OrderPuntoSaveToPre Then

                        Dim cash As Decimal
                        cash = 0
                        Try
                            cash = Convert.ToDecimal(SQL_quiry1("SELECT   ConsumerOnPurchase FROM      Customers WHERE   (CustomerID = " & customerID_ & ")", False, False))
                        Catch ex As Exception

                            If My.Settings.DebugDispSQL Then
                                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                            End If

                        End Try

                        prn_head += (vbCrLf & "[ C." & Label_CID.Text & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(cash))
                    End If
                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then
                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                    End If
                End Try

                Try
                    ' In OrderPuntoSaveToPre mode, a VIP line shows the amount this sale credits
                    ' (the subtotal times Puntochege_) and the account balance. With
                    ' OrderPuntoSaveToPreNoIncOthers, the other-payment amount is taken off first:
                    ' subtotal 50, others 10 and rate 5 give 2.00 instead of 2.50. A zero credit
                    ' prints only the balance.
                    If My.Settings.OrderPuntoSaveToPre AndAlso Not VIPID Is Nothing Then
                        Dim cash As Decimal
                        cash = 0
                        Try
                            cash = Convert.ToDecimal(SQL_quiry1("Select   ConsumerOnPurchase FROM      Customers WHERE   (CustomerID = " & customerID_ & ")", False, False))
                        Catch ex As Exception
                            If My.Settings.DebugDispSQL Then
                                Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                            End If

                        End Try

                        Dim Cambio_String As Decimal = FormatNumber_SaleDiamelBits(Convert.ToDecimal(SubtotalLabel1.Text) * Puntochege_)
                        If My.Settings.OrderPuntoSaveToPreNoIncOthers Then
                            Cambio_String = FormatNumber_SaleDiamelBits((Convert.ToDecimal(SubtotalLabel1.Text) - Convert.ToDecimal(TextBoxOthers.Text)) * Puntochege_)
                        End If
                        If Cambio_String = 0 Then
                            prn_head += (vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(cash))
                        Else
                            prn_head += (vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & "  +" & Cambio_String & "  " & multi_leng_str.Total_ticket_txt & ":" & FormatNumber_SaleDiamelBits(cash))
                        End If

                    End If


                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then
                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                    End If
                End Try

                Try
                    ' The point-balance line needs OrdersPunto, the status text "已结账", a VIPID and
                    ' a positive OrderPuntoRate. The stored ConsumerOnOrder value becomes whole
                    ' points by integer division by the rate, so 1234 with rate 100 gives 12. Any
                    ' failure in this block is silently ignored.
                    If My.Settings.OrdersPunto Then
                        If lblstatus = "已结账" Then
                            If Not VIPID Is Nothing Then
                                If My.Settings.OrderPuntoRate > 0 Then
                                    Try
                                        Dim SaldoPunto As Decimal
                                        ' With RemotePunto, the balance is read by VIPID from the
                                        ' database returned by fsql_Punto. When
                                        ' VIP_puntoserver_online is false, it falls back to the
                                        ' local database by customer ID and adds the offline
                                        ' caption. Without RemotePunto, the local database is
                                        ' used.
                                        If My.Settings.RemotePunto Then

                                            If Not VIP_puntoserver_online Then

                                                ' GetValueOrDefault turns a null ConsumerOnOrder
                                                ' into 0, and CLng rounds the value before the
                                                ' integer division.
                                                SaldoPunto = _销售._state.fsql.Select(Of CustomersLite)().Where(Function(x) x.CustomerID = Convert.ToInt32(Me.Label_CID.Text)).First(Function(x) x.ConsumerOnOrder).GetValueOrDefault()
                                                SaldoPunto = CDec(CLng(SaldoPunto) \ CLng(My.Settings.OrderPuntoRate))
                                                prn_head += (vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.LocalAccount_txt & Int(SaldoPunto) & multi_leng_str.VIPServeroffline_txt)

                                            Else

                                                Dim fsql_ As IFreeSql = fsql_Punto()
                                                Try
                                                    ' The remote query needs a non-empty VIPID match and
                                                    ' reads ConsumerOnOrder.Value. If that read throws,
                                                    ' the Catch drops the line.
                                                    SaldoPunto = fsql_.Select(Of CustomersLite)().Where(Function(a) a.VIPID = VIPID AndAlso a.VIPID.Length > 0).First(Function(a) a.ConsumerOnOrder.Value)
                                                    SaldoPunto = CDec(CLng(SaldoPunto) \ CLng(My.Settings.OrderPuntoRate))
                                                    prn_head += (vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.AccountPoint_txt & Int(SaldoPunto) & vbCrLf)

                                                Catch ex As Exception
                                                    If My.Settings.DebugDispSQL Then
                                                        Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                                                    End If

                                                End Try

                                            End If
                                        Else
                                            If My.Settings.OrderPuntoRate > 0 Then
                                                SaldoPunto = _销售._state.fsql.Select(Of CustomersLite)().Where(Function(x) x.CustomerID = Convert.ToInt32(Me.Label_CID.Text)).First(Function(x) x.ConsumerOnOrder).GetValueOrDefault()
                                                SaldoPunto = CDec(CLng(SaldoPunto) \ CLng(My.Settings.OrderPuntoRate))
                                                prn_head += (vbCrLf & "VIP:[" & VIPID & "] " & LabelCustomer.Text & multi_leng_str.AccountPoint_txt & Int(SaldoPunto))

                                            End If

                                        End If
                                    Catch ex As Exception
                                        If My.Settings.DebugDispSQL Then
                                            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
                                        End If
                                    End Try

                                End If
                            End If

                        End If

                    End If
                Catch ex As Exception

                End Try

                ' The voucher block runs when 其他 is negative while the subtotal or 应收 is negative.
                ' It also runs when change from an over-paying other payment is due, which is the
                ' same test that may set Cambio_pos. For example, subtotal -20 with 其他 -20 enters
                ' the block, while subtotal 30 with 其他 10 does not.
                Dim otras1 As Decimal = pay_info.其他
                Dim sencash As Decimal = pay_info.应收
                If Not ((Convert.ToDecimal(SubtotalLabel1.Text) >= 0 AndAlso sencash >= 0) OrElse otras1 >= 0) OrElse
                    (Convert.ToDecimal(SubtotalLabel1.Text) > 0 AndAlso otras1 > Convert.ToDecimal(SubtotalLabel1.Text) AndAlso pay_info.找钱 > 0) Then
                    Dim CashIsCCash As Decimal
                    CashIsCCash = 0
                    Try
                        CashIsCCash = Convert.ToDecimal(SQL_quiry1("SELECT   ConsumerOnPurchase FROM      Customers WHERE   (CustomerID = " & customerID_ & ")", False, False))
                    Catch ex As Exception
                    End Try
                    ' With ImpValeCid1 on, the account balance line is printed for every customer;
                    ' otherwise it is printed for all customers except ID 1. A failed lookup shows
                    ' 0.
                    If My.Settings.ImpValeCid1 Then
                        prn_head += (vbCrLf & "[ C." & Label_CID.Text & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(CashIsCCash) & vbCrLf)
                    Else
                        If Not Convert.ToInt32(Label_CID.Text) = 1 Then
                            prn_head += (vbCrLf & "[ C." & Label_CID.Text & "] " & LabelCustomer.Text & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(CashIsCCash) & vbCrLf)
                        End If
                    End If

                    ' A voucher number and amount follow for a negative subtotal or when the
                    ' change became a voucher. For a negative subtotal the amount is the subtotal
                    ' with its sign flipped, so -20 prints 20; otherwise it is 找钱. Unless
                    ' ValeNoPrnSignaturestamp is set, two signature captions are printed with
                    ' blank lines between them.
                    If Convert.ToDecimal(SubtotalLabel1.Text) < 0 OrElse Cambio_pos Then

                        prn_head += (multi_leng_str.NO_Voucher_txt & OrderIDTextBox.Text & vbCrLf)
                        If Convert.ToDecimal(SubtotalLabel1.Text) < 0 Then
                            prn_head += (multi_leng_str.Voucher_txt & (-CDbl(SubtotalLabel1.Text)) & "  " & My.Settings.Sys_Default_Currency & vbCrLf)

                        Else
                            prn_head += (multi_leng_str.Voucher_txt & pay_info.找钱 & "  " & My.Settings.Sys_Default_Currency & vbCrLf)
                        End If

                        If Not My.Settings.ValeNoPrnSignaturestamp Then
                            prn_head += (multi_leng_str.Voucher1_txt & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf)
                            prn_head += (multi_leng_str.Voucher1_txt & vbCrLf)
                        End If
                    End If


                End If
                prn_head += (vbCrLf)

                ' When the transfer-ticket menu option is checked, a marker line naming the
                ' receiving customer closes the ticket.
                If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                    prn_head += (multi_leng_str.TrasToOtherShop_txt & "[" & Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf)
                End If

            Catch ex As Exception
            End Try
        Catch exx As Exception


            ' Any error escaping the inner blocks clears ok_prn. That suppresses the main ticket,
            ' the gift copy and the voucher slip.
            MsgBox("Ticket Details", vbCritical, "Ticket")

            ok_prn = False

        End Try

        ' The main ticket is skipped when pay_info asks only for a gift-ticket reprint.
        If ok_prn = True AndAlso Not pay_info.重打礼品单 Then
            If My.Settings.PRINT_PREVIEW = True Then
                FormPrintPreview.Show()
                ' Preview shows the company-name head followed by the body, and nothing is sent to
                ' a printer.
                FormPrintPreview.RichTextBox1.Text = (_销售.prn_string_head & vbCrLf & prn_head)

            Else


                If My.Settings.DirectPrint_Port = "Pi" AndAlso My.Settings.PrinterPiSerial.Length > 0 Then
                    ' Pi cloud printing sends the full text, head included. Any reply other than
                    ' "ADD OK" counts as a failure and shows a message.
                    Dim piPrn_str As String = 客显接口.PiPrint((_销售.prn_string_head & vbCrLf & prn_head))
                    If piPrn_str <> "ADD OK" Then
                        MsgBox("云打印失败，请检查网络或者设置")
                    End If

                Else

                    ' With PrnTicketUnicode, the text is handed over in _销售.prn_string and printed
                    ' through PrintDocument1 on PrinterName. The form is disabled meanwhile, and
                    ' the loop waits in 1.5-second steps while IsOPOSPrinting is set. The Finally
                    ' clears the flag and re-enables the form even when printing throws. Only
                    ' prn_head is sent here, without prn_string_head.
                    If My.Settings.PrnTicketUnicode Then
                        Me.Enabled = False
                        _销售.prn_string = prn_head
                        While IsOPOSPrinting
                            Thread.Sleep(1500)
                        End While
                        IsOPOSPrinting = True
                        Try
                            PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
                            PrintDocument1.Print()
                        Finally
                            IsOPOSPrinting = False
                            Me.Enabled = True
                        End Try
                        Try
                            ' Focus goes back to this form by registering it as ClassMain.f1 and
                            ' activating it. Errors in this step are ignored.
                            ClassMain.f1 = Me
                            ClassMain.f1.Activate()
                        Catch
                        End Try

                        Me.Enabled = True

                    Else
                        ' Other setups print through the preview form by clicking its print button
                        ' in code. Again, only prn_head is passed.
                        FormPrintPreview.Show()

                        FormPrintPreview.RichTextBox1.Text = (prn_head)
                        FormPrintPreview.ButtonPrn.PerformClick()
                    End If


                End If

            End If
        End If
        Try
            ' The gift ticket is built in a fresh prn_head. It starts with a description header
            ' padded to PP - 4 plus four spaces, then a rule of at least PP dashes (exactly PP
            ' when cut_lines is empty, so 32 for PP 32). The item lines come from
            ' FormTicket.PrintTicket2.
            If pay_info.礼品单 OrElse pay_info.重打礼品单 Then
                Dim Descripcio_File As Integer = PP - 5 - 5 - 3 - 6 - 1
                Dim Descripcio As String = multi_leng_str.DescribcionGift_txt
                Descripcio = Descripcio.PadRight(PP - 4, " ")
                prn_head = Descripcio & "    " & vbCrLf
                cut_lines = cut_lines.PadRight((PP), "-")
                prn_head += (cut_lines & vbCrLf)

                FormTicket.Show()

                FormTicket.PrintTicket2(OrderIDTextBox.Text)
                prn_head += (FormTicket.TicketNew)
                FormTicket.Close()
                prn_head += (cut_lines & vbCrLf)
                cut_lines = ""
                Try
                    Dim Pie1 As String = My.Settings.foot_txt
                    Dim Pie2 As String = My.Settings.foot_txt2
                    Dim Pie3 As String = My.Settings.foot_txt3

                    ' The gift footer reference carries the copy prefix. NoShowOID blanks it, and
                    ' an invoiced order overrides that with the number from FacturaIDTextBox.
                    Dim Ind_albaran_en_tk4 As String = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & AlbaranIDTextBox.Text
                    If My.Settings.NoShowOID Then
                        Ind_albaran_en_tk4 = " "
                    End If
                    If ShowFac = True Then
                        Ind_albaran_en_tk4 = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & FacturaIDTextBox.Text
                    End If
                    If (PP - Len(Ind_albaran_en_tk4) - Len(multi_leng_str.TicketIvaInclu_txt)) > 0 Then
                        Ind_albaran_en_tk4 = Ind_albaran_en_tk4.PadRight(PP - Len(Ind_albaran_en_tk4) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                    End If

                    prn_head += (vbCrLf & multi_leng_str.TicketGift_txt & vbCrLf & Ind_albaran_en_tk4 & vbCrLf)
                    prn_head += (cut_lines & vbCrLf)
                    prn_head += (Pie1 & vbCrLf)
                    If (Not Pie2 = "") Then
                        prn_head += (Pie2 & vbCrLf)
                    End If
                    If (Not Pie3 = "") Then
                        prn_head += (Pie3 & vbCrLf)
                    End If


                    prn_head += (vbCrLf)
                    If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                        prn_head += (multi_leng_str.TrasToOtherShop_txt & "[" & Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf)
                    End If

                Catch ex As Exception
                End Try
                ' The gift slip is prefixed with the header snapshot from _销售.prn_string_head2 and
                ' sent the same way as the main ticket. In preview mode, a message box pauses
                ' before the preview opens.
                If ok_prn = True Then
                    prn_head = _销售.prn_string_head2 & prn_head
                    If My.Settings.PRINT_PREVIEW = True Then
                        MsgBox("continue ")
                        FormPrintPreview.Show()
                        FormPrintPreview.RichTextBox1.Text = (prn_head)
                    Else


                        If My.Settings.PrnTicketUnicode Then
                            Me.Enabled = False

                            _销售.prn_string = prn_head
                            While IsOPOSPrinting
                                Thread.Sleep(1500)
                            End While
                            IsOPOSPrinting = True

                            Try
                                PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
                                PrintDocument1.Print()
                            Finally
                                IsOPOSPrinting = False
                                Me.Enabled = True
                            End Try

                            Try
                                ClassMain.f1 = Me
                                ClassMain.f1.Activate()
                            Catch

                            End Try

                            Me.Enabled = True

                        Else

                            FormPrintPreview.Show()

                            FormPrintPreview.RichTextBox1.Text = (prn_head)
                            FormPrintPreview.ButtonPrn.PerformClick()

                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            MsgBox("Gift Ticket: " & ex.Message, vbCritical, "Ticket")
        End Try
        ' The discount-voucher slip is printed when pay_info asks for it, and only for a positive
        ' subtotal. Exit Try leaves the block without printing anything.
        If pay_info.打印代金券 Then
            Try
                If Convert.ToDecimal(SubtotalLabel1.Text) <= 0 Then Exit Try

                Dim Descripcio_File As Integer = PP - 5 - 5 - 3 - 6 - 1
                prn_head = ""
                ' PadRight(PP) leaves a longer rule unchanged; from an empty cut_lines it makes PP
                ' dashes.
                cut_lines = cut_lines.PadRight((PP), "-")
                ' ClassOrders.CheckVale derives the voucher value from the subtotal, the
                ' other-payment amount and _静态.不带星号产品合计. With VoucherPrintAfterCheckout, the exact
                ' amount is printed and a zero value skips the slip. Otherwise only the whole part
                ' is printed and a value below 1 skips it, so 4.80 prints 4 and 0.80 prints
                ' nothing.
                Dim dtoVale As Decimal = ClassOrders.CheckVale(Convert.ToDecimal(SubtotalLabel1.Text), Convert.ToDecimal(TextBoxOthers.Text), _静态.不带星号产品合计)
                If ClassOrders._公共.appSetting.VoucherPrintAfterCheckout Then

                    If dtoVale = 0 Then Exit Try
                    prn_head += (cut_lines & vbCrLf & multi_leng_str.VoucherDto_txt & FormatNumber_SaleDiamelBits(dtoVale) & " " & My.Settings.Sys_Default_Currency & vbCrLf)

                Else
                    If Int(dtoVale) = 0 Then Exit Try
                    prn_head += (cut_lines & vbCrLf & multi_leng_str.VoucherDto_txt & Int(dtoVale) & " " & My.Settings.Sys_Default_Currency & vbCrLf)

                End If

                prn_head += (cut_lines & vbCrLf)
                cut_lines = ""

                Try
                    Dim Pie1 As String = My.Settings.foot_txt_Vale

                    Dim Ind_albaran_en_tk4 As String = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & AlbaranIDTextBox.Text
                    If My.Settings.NoShowOID Then
                        Ind_albaran_en_tk4 = " "
                    End If
                    If ShowFac = True Then
                        If My.Settings.Use3SerialFacturaID Then
                            使用两套发票_标签展示()
                            Ind_albaran_en_tk4 = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & LabelFacOffice.Text
                        Else
                            Ind_albaran_en_tk4 = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & FacturaIDTextBox.Text
                        End If

                    End If
                    If (PP - Len(Ind_albaran_en_tk4) - Len(multi_leng_str.TicketIvaInclu_txt)) > 0 Then
                        Ind_albaran_en_tk4 = Ind_albaran_en_tk4.PadRight((PP - Len(Ind_albaran_en_tk4) - Len(multi_leng_str.TicketIvaInclu_txt)), " ")
                    End If
                    ' prnLPT selects the localized voucher caption, and other setups use the fixed
                    ' "Ticket de VALE" caption. The two layouts place ChrW(27) characters
                    ' differently.
                    If My.Settings.prnLPT Then
                        prn_head += (vbCrLf & multi_leng_str.TicketVoucherDto_txt & vbCrLf & Ind_albaran_en_tk4 & vbCrLf)
                        prn_head += (ChrW(27) & cut_lines & vbCrLf)
                        prn_head += (Pie1 & vbCrLf)
                    Else
                        prn_head += (ChrW(27) & vbCrLf & ChrW(27) & "   -- Ticket de VALE --" & vbCrLf & Ind_albaran_en_tk4 & vbCrLf)
                        prn_head += (cut_lines & vbCrLf)
                        prn_head += (Pie1 & vbCrLf)
                    End If
                    ' With OrderUseSerialValeNO, the order ID doubles as the voucher number,
                    ' followed by signature lines unless ValeNoPrnSignaturestamp is set. BarcodeNo
                    ' becomes "V" plus the ID, zero-padded to two digits, so 7 gives V07.
                    If My.Settings.OrderUseSerialValeNO Then
                        prn_head += (multi_leng_str.NO_VoucherV_txt & OrderIDTextBox.Text & vbCrLf)
                        If Not My.Settings.ValeNoPrnSignaturestamp Then
                            prn_head += (multi_leng_str.Voucher1_txt & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf)
                            prn_head += (multi_leng_str.Voucher1_txt & vbCrLf)
                        End If
                        BarcodeNo = "V" & OrderIDTextBox.Text
                        Try
                            If OrderIDTextBox.Text.Length < 2 Then BarcodeNo = "V0" & OrderIDTextBox.Text
                        Catch
                        End Try
                    ElseIf CBool(ConfigLocalOld.cfgs("TicketFootPrintOrderIdBarcode").ToString) Then
                        prn_head += ("ID " & OrderIDTextBox.Text & vbCrLf)
                        BarcodeNo = OrderIDTextBox.Text
                        Try
                            If OrderIDTextBox.Text.Length < 2 Then BarcodeNo = "0" & OrderIDTextBox.Text
                        Catch
                        End Try
                    End If

                    prn_head += (vbCrLf)
                    If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then
                        prn_head += (multi_leng_str.TrasToOtherShop_txt & "[" & Label_CID.Text & "] " & LabelCustomer.Text & "***   " & vbCrLf)
                    End If

                Catch ex As Exception
                End Try
                ' The voucher slip is sent like the gift slip, with the header snapshot from
                ' _销售.prn_string_head2 in front.
                If ok_prn = True Then
                    prn_head = _销售.prn_string_head2 & prn_head
                    If My.Settings.PRINT_PREVIEW = True Then
                        MsgBox("continue ")
                        FormPrintPreview.Show()
                        FormPrintPreview.RichTextBox1.Text = (prn_head)
                    Else


                        If My.Settings.PrnTicketUnicode Then
                            Me.Enabled = False

                            _销售.prn_string = prn_head
                            While IsOPOSPrinting
                                Thread.Sleep(1500)
                            End While
                            IsOPOSPrinting = True

                            Try
                                PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
                                PrintDocument1.Print()
                            Finally
                                IsOPOSPrinting = False
                                Me.Enabled = True
                            End Try

                            Try
                                ClassMain.f1 = Me
                                ClassMain.f1.Activate()
                            Catch

                            End Try

                            Me.Enabled = True
                        Else

                            FormPrintPreview.Show()
                            FormPrintPreview.RichTextBox1.Text = (prn_head)
                            FormPrintPreview.ButtonPrn.PerformClick()

                        End If
                    End If
                End If


            Catch ex As Exception
                MsgBox("Voucher: " & ex.Message, vbCritical, "Ticket")
            End Try
        End If

        Try
            ' With TickADEnable, the advert text stored under TickADText is sent through
            ' Class_ESC_POS.Prn_txt to the DirectPrint_Port printer after all slips. Any error is
            ' ignored.
            If My.Settings.TickADEnable Then
                DORVOLIO.Class_ESC_POS.Prn_txt(ConfigLocalOld.cfgs("TickADText").ToString, "", "", "", "", My.Settings.DirectPrint_Port, "9100", False, False, False, False)
            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region


End Class
End Namespace
