' Builds the receipt text for one sales order, sends it to the configured ticket printer, and can
' also print gift and voucher tickets for the same order. PrnDay loads the order and appends to
' one growing string in turn: customer header, item lines taken from FormTicket, totals, payment
' and change lines, footer, and account or points lines. It then prints that string AlbaranP times
' through FormTicketLPT or FormTicketHead. Shared values such as barcodeNo, barcodeFoot and the
' parking text are set or cleared along the way. The ByRef reprint flag makes the payment lines
' come from the order's stored payment columns instead of pay_info.
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.Enums
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.vb
Imports System.Drawing.Printing
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging
Imports DORVOLIO

Namespace tienda_Sql
''' <summary>
''' Holds no per-ticket state of its own; everything PrnDay builds lives in locals, apart from the
''' shared module-level values it sets or clears.
''' </summary>
Public Class 打印处理
    ''' <summary>
    ''' These four fields are resolved from App.serviceProvider when an instance is created, so the
    ''' container must be built before 打印处理 is constructed, or GetRequiredService throws.
    ''' </summary>
    Dim _公共 As DORVOLIO.Services.GlobalValue = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
    Dim _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
    Dim _printService As DORVOLIO.Services.PrintService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.PrintService)()
    ''' <summary>
    ''' The logger is used only when reading points from the remote points database fails.
    ''' </summary>
    Friend _logger As ILogger(Of 打印处理) = App.serviceProvider.GetRequiredService(Of ILogger(Of 打印处理))()
    ''' <summary>
    ''' Returns the last ticket text it assembled, and prints it as a side effect. That is the sale
    ''' ticket unless a later gift or voucher block rebuilt 小票抬头. When the order is not found it
    ''' returns an empty string and prints nothing. 是销售重打小票 is ByRef: a True value is consumed and
    ''' reset to False when the order is already settled.
    ''' </summary>
    Friend Function PrnDay(ByVal OrderID As Integer, 使用代金券余额不退现金打印新的代金券 As Boolean,
                           小票税率 As String, 多套发票前缀 As String, 出票类型为调货单进价售价为空 As Boolean, 不带星号产品合计 As Decimal, Optional ByVal pay_info As Pay_Information = Nothing, Optional ByRef 是销售重打小票 As Boolean = False) As String
        ' Character 27 starts each printer control sequence embedded in the text for the non-LPT
        ' path; the LPT path mostly gets plain padded text.
        Const ESC As String = ChrW(27)
        ' Loads the order with its Customers navigation, so later code can read ov.Customers
        ' without another query; First yields Nothing when no row matches, which the next check
        ' handles.
        Dim ov = _state.fsql.Select(Of OrdersLite)().Include(Function(a) a.Customers).Where(Function(a) a.OrderID = OrderID).First()

        If ov Is Nothing Then
            PrnDay = ""
            Exit Function
        End If
        ' PrnLPT selects the layout for the whole method: True means plain text printed through
        ' FormTicketLPT, False means ESC-coded text printed through FormTicketHead or shown in the
        ' preview form.
        Dim PrnLPT As Boolean = My.Settings.prnLPT
        If pay_info Is Nothing Then
            pay_info = New Pay_Information
        End If
        Dim si_fac As Boolean = False
        ' Stored as a percentage; a setting of 5 becomes 0.05, so an 80.00 subtotal later shows
        ' +4.00 as the saved amount.
        Dim puntoRate As Decimal = Convert.ToDecimal(My.Settings.OrderPuntoSaveToPreRate) / 100
        Dim Fac1 As Boolean = False
        Try
            ' Fac1 marks an invoiced order; if reading FacturaID.Value throws, the empty Catch
            ' leaves Fac1 False and the ticket is treated as a plain receipt.
            If ov.FacturaID.Value <> 0 Then
                Fac1 = True
            End If
        Catch ex As Exception
        End Try
        Dim vale_print As Boolean = False
        Dim prn_ticket_sera As String = ""
        ' Default change label; it is used for padding in the total block and may be swapped for
        ' the voucher label in the first-print payment section.
        Dim 应找钱 As String = multi_leng_str.change_txt
        ' For the "Euros" currency only the formatted number is shown; any other currency name is
        ' appended after two spaces, which also lengthens the string used in the padding math
        ' below.
        Dim Subtotal = If(My.Settings.Sys_Default_Currency = "Euros", FormatNumber_SaleDiamelBits(ov.SubTotal), (FormatNumber_SaleDiamelBits(ov.SubTotal) & "  " & My.Settings.Sys_Default_Currency))
        '带数量打印小票
        Dim 小票带数量 As Boolean = True
        ' Ticket width in characters; every ruler and padding width below is derived from it.
        Dim OneLineWords As Integer = My.Settings.PrnOneLineWords
        '加上客户信息
        Dim 小票抬头 As String = ""
        Dim Line0 As String = ""
        Line0 = Line0.PadRight(OneLineWords, "-")
        Dim Line3 As String = ""
        Line3 = Line3.PadRight(OneLineWords, "=")
        ' AndAlso binds tighter than OrElse, so the header prints when (always-with-client OR
        ' invoiced with PrnTicketFac) and the customer is not CustomerID 1.
        If (My.Settings.PrnTicketWithClientInfoAlways OrElse Fac1 AndAlso My.Settings.PrnTicketFac) AndAlso Not ov.Customers.CustomerID = 1 Then
            Try
                ' The customer form is opened only as a field source: its text boxes are read
                ' after loading the customer and the form is closed again. If any step throws, the
                ' lines already appended stay in the header.
                FormCustomerDetails.Edit_CustomerID = ov.Customers.CustomerID
                FormCustomerDetails.Show()
                小票抬头 &= multi_leng_str.client_txt & vbNewLine
                小票抬头 &= FormCustomerDetails.CompanyNameTextBox.Text & vbNewLine
                小票抬头 &= multi_leng_str.TaxNo_txt & FormCustomerDetails.TaxNumberTextBox.Text
                小票抬头 &= "   " & multi_leng_str.CustomerID_txt & " " & FormCustomerDetails.PhoneTextBox.Text & vbNewLine
                小票抬头 &= FormCustomerDetails.AddressTextBox.Text & " " & FormCustomerDetails.AddressNumberTextBox.Text & " " & FormCustomerDetails.ComboBoxCity.Text
                小票抬头 &= " " & FormCustomerDetails.ComboBoxRegion.Text & " " & FormCustomerDetails.PostalCodeTextBox.Text & vbNewLine & Line3 & vbNewLine
                FormCustomerDetails.Close()
            Catch ex As Exception
            End Try
        End If
        Try
            ' Clamped because a negative width would make PadRight throw.
            Dim OneLineWords0 = OneLineWords - 5 - 5 - 3 - 6 - 1
            If OneLineWords0 < 0 Then OneLineWords0 = 0
            小票抬头 &= multi_leng_str.Describcion & multi_leng_str.itemSum & vbNewLine
            小票抬头 &= Line0 & vbNewLine
            Try
                '报关单商品 税号 类型 数量
                FormTicket.Show()
                ' FormTicket renders the item lines for the order into TicketNew; if that fails, a
                ' message box is shown and the ticket continues without item lines.
                FormTicket.PrintTicket(OrderID)
                小票抬头 &= FormTicket.TicketNew
                FormTicket.Close()
            Catch ex As Exception
                MsgBox("Ticket Details", MsgBoxStyle.Information, "SALE")
            End Try
            小票抬头 &= Line0 & vbNewLine
            If My.Settings.Use3Units Then
                ' Sums Bultos2nd over every detail row of the order and prints the whole number as
                ' a package total.
                Dim s3rd As Integer = Convert.ToInt32(_state.fsql.Select(Of OrderDetailsLite)().Where(Function(a) a.OrderID.Value = OrderID).Sum(Function(a) a.Bultos2nd))
                小票抬头 &= multi_leng_str.bultosTotal_txt & s3rd & vbNewLine
            End If

            Try
                If My.Settings.PrnTicketCountTotal Then
                    ' Language "1" prints the raw quantity sum right-aligned after the itemS
                    ' label. Any other language prints QtyTotal_str with the formatted sum. The
                    ' padding width here is not clamped, so a negative width makes PadRight throw,
                    ' and the Catch drops the count line.
                    Dim q1 As Decimal = _state.fsql.Select(Of OrderDetailsLite)().Where(Function(a) a.OrderID.Value = OrderID).Sum(Function(a) a.Quantity)
                    Line0 = ""
                    Dim QtyTotal = multi_leng_str.QtyTotal_str & FormatNumber_SaleDiamelBits(q1)
                    If My.Settings.PrintTicketLang1 = "1" Then
                        Dim daot = (Line0.PadRight(OneLineWords - Len(multi_leng_str.itemS) - Len(q1) - 18, " "))
                        小票抬头 &= (ClassPrintTicket.EscNew) & multi_leng_str.itemS & daot & q1 & vbNewLine & vbNewLine
                    Else
                        小票抬头 &= QtyTotal & vbNewLine & vbNewLine
                    End If
                End If
            Catch ex As Exception
            End Try
            Try
                ' ShipName is treated as a number here: the line prints only when it parses and is
                ' non-zero, so empty or text values skip it without error.
                If My.Settings.prnTicketFootDto AndAlso DORVOLIO.StringExt.IsNumeric(ov.ShipName) AndAlso Convert.ToDecimal(ov.ShipName) <> 0 Then
                    Dim DtoInfo = multi_leng_str.DTO_txt & ov.ShipName
                    If My.Settings.PrintTicketLang1 = "1" Then
                        Line0 = ""
                        ' Pads so that REM_txt, the spaces and the formatted value fill the line.
                        ' With width 42, label length 4 and value "5,00" (4 chars) the gap is
                        ' 42-4-4-18 = 16 spaces.
                        DtoInfo = Line0.PadRight(OneLineWords - Len(multi_leng_str.REM_txt) - Len(FormatNumber_SaleDiamelBits(ov.ShipName)) - 18, " ")
                        小票抬头 &= ClassPrintTicket.EscNew & "              " & multi_leng_str.REM_txt & DtoInfo & FormatNumber_SaleDiamelBits(ov.ShipName) & vbNewLine
                    Else
                        ' OneLineWords / 2 is a Double converted implicitly to Integer: width 42
                        ' gives 21, and width 41 gives 20.5, which rounds to 20.
                        DtoInfo = DtoInfo.PadLeft(OneLineWords / 2, " ")
                        小票抬头 &= DtoInfo & vbNewLine
                    End If
                End If
            Catch ex As Exception
            End Try
            Try
                Dim LeftPad = multi_leng_str.Total_ticket_txt & "     " & Subtotal
                LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                ' Non-LPT total: language "3" first adds two lines that split SubTotal, then
                ' reuses LeftPad for its "Suma" line, which the common append after the If prints
                ' in the same bold double-size form as the normal total.
                If Not PrnLPT Then
                    If My.Settings.PrintTicketLang1 = "3" Then
                        Dim 牌价 As Decimal = ov.SubTotal
                        ' 税额 holds SubTotal divided by 1.22 and 净额 the remainder; a subtotal of
                        ' 122.00 gives 100.00 and 22.00 respectively.
                        Dim 税额 As Decimal = Convert.ToDecimal(牌价 / 1.22D)
                        Dim 净额 As Decimal = Convert.ToDecimal(牌价 - (牌价 / 1.22D))
                        LeftPad = "sprzed.Opodatk.a " & FormatNumber_SaleDiamelBits(税额)
                        LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                        小票抬头 &= ClassPrintTicket.EscNew & ESC & "|2C" & ESC & "|bC" & LeftPad & vbNewLine
                        LeftPad = "kuota ptu a  22% " & FormatNumber_SaleDiamelBits(净额)
                        LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                        小票抬头 &= ClassPrintTicket.EscNew & ESC & "|2C" & ESC & "|bC" & LeftPad & vbNewLine
                        LeftPad = "Suma      " & Subtotal
                        LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                    End If
                    小票抬头 &= ClassPrintTicket.EscNew & ESC & "|2C" & ESC & "|bC" & LeftPad & vbNewLine
                Else '如果是热敏打印机
                    Line0 = ""
                    Dim daoa = FormatNumber_SaleDiamelBits(pay_info.找钱)
                    Dim daot = (Line0.PadRight(OneLineWords - Len(应找钱) - Len(daoa) - 18, " "))
                    ' Same three-line split as the non-LPT branch, but appended without ESC
                    ' sequences and with all three lines added inside the branch.
                    If My.Settings.PrintTicketLang1 = "3" Then
                        Dim 牌价 As Decimal = ov.SubTotal
                        Dim 税额 As Decimal = Convert.ToDecimal(牌价 / 1.22D)
                        Dim 净额 As Decimal = Convert.ToDecimal(牌价 - (牌价 / 1.22D))
                        LeftPad = "sprzed.Opodatk.a " & FormatNumber_SaleDiamelBits(税额)
                        LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                        小票抬头 &= LeftPad & vbNewLine
                        LeftPad = "kuota ptu a  22% " & FormatNumber_SaleDiamelBits(净额)
                        LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                        小票抬头 &= LeftPad & vbNewLine
                        LeftPad = "Suma      " & Subtotal
                        LeftPad = LeftPad.PadLeft(OneLineWords / 2, " ")
                        小票抬头 &= LeftPad & vbNewLine
                    Else
                        If PrnLPT Then
                            小票抬头 &= ClassPrintTicket.NewFontSize(16) & "     " & multi_leng_str.Total_ticket_txt & " " & Subtotal.ToString.PadLeft(9, " ") & ClassPrintTicket.NewFontSize(0) & vbNewLine
                        Else
                            小票抬头 &= ("              " & multi_leng_str.Total_ticket_txt & " " & daot & Subtotal) & vbNewLine
                        End If
                    End If
                End If
            Catch ex As Exception
                MsgBox("Ticket Total", MsgBoxStyle.Information, "Venta")
            End Try
            ' Line0 is emptied so it can serve as the padding base for every PadRight below.
            Line0 = ""
            Dim Total_ticket_OK As Boolean = False
            Dim OneLineWords1 As Integer
            Try
                ' des is the gap used by the card and bank lines: width minus Total_ticket_txt,
                ' minus the Subtotal string, minus 18, clamped at zero.
                OneLineWords1 = OneLineWords - Len(multi_leng_str.Total_ticket_txt) - Len(Subtotal) - 18
                If OneLineWords1 < 0 Then OneLineWords1 = 0
                Dim des As String = Line0.PadRight(OneLineWords1, " ")
                ' A reprint of a settled order takes this branch. The ByRef flag is consumed, and
                ' Total_ticket_OK and si_fac record the reprint. They later enable the duplicate
                ' mark and skip the voucher, points and auto-gift blocks that depend on si_fac.
                ' Change is then recomputed from the stored payment columns.
                If ov.Status = 销售单状态_销售窗体.已结账.ToString AndAlso 是销售重打小票 Then
                    是销售重打小票 = False
                    Total_ticket_OK = True
                    si_fac = Total_ticket_OK
                    If ov.Cash.Value <> 0 Then
                        If Not PrnLPT Then
                            小票抬头 &= ClassPrintTicket.EscNew
                        End If
                        If ov.SubTotal > 0 Then
                            ' Change or shortfall from stored payments: VISA 0, Others 0, Bank 0,
                            ' Cash 50.00 against SubTotal 42.30 gives 7.70 printed as change; a
                            ' negative result is a pending amount.
                            Dim v_other = ov.VISA.Value + ov.PayOthers.Value + ov.Bank.Value + ov.Cash.Value - ov.SubTotal
                            OneLineWords1 = OneLineWords - Len(应找钱) - Len(v_other.ToString) - 18
                            If OneLineWords1 < 0 Then OneLineWords1 = 0
                            Dim Line00 As String = Line0.PadRight(OneLineWords1, " ")
                            ' With Order_Out_Pedido, a positive amount prints as change and a
                            ' negative one as Pendiente with its sign flipped. Without it, any
                            ' non-zero amount prints under the change label, sign included.
                            If My.Settings.Order_Out_Pedido Then
                                If Not PrnLPT Then
                                    If v_other > 0 Then
                                        小票抬头 &= ESC & "|bC" & ESC & "|2rC              " & 应找钱 & Line00 & v_other & vbNewLine & vbNewLine
                                    End If
                                    If v_other < 0 Then
                                        小票抬头 &= ESC & "|bC" & ESC & "|2rC              " & multi_leng_str.Pendiente_txt & " " & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(-v_other) & vbNewLine & vbNewLine
                                    End If
                                Else
                                    If PrnLPT AndAlso v_other > 0 Then
                                        小票抬头 &= "              " & 应找钱 & Line00 & v_other & vbNewLine & vbNewLine
                                    End If
                                    If PrnLPT AndAlso v_other < 0 Then
                                        小票抬头 &= "              " & multi_leng_str.Pendiente_txt & " " & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(-v_other) & vbNewLine & vbNewLine
                                    End If
                                End If
                            Else
                                If Not PrnLPT Then
                                    If v_other <> 0 Then
                                        小票抬头 &= ESC & "|bC" & ESC & "|2rC              " & 应找钱 & Line00 & v_other & vbNewLine & vbNewLine
                                    End If
                                Else
                                    If v_other <> 0 Then
                                        小票抬头 &= "              " & 应找钱 & Line00 & v_other & vbNewLine & vbNewLine
                                    End If
                                End If
                            End If
                        Else
                            小票抬头 &= "  " & multi_leng_str.vale_txt & "   "
                        End If
                    End If
                Else
                    ' First-print path; when 本单付款方式 is null or empty no payment, change or pending
                    ' lines are printed at all.
                    If Not String.IsNullOrEmpty(pay_info.本单付款方式) Then
                        If ov.VISA.Value <> 0 Then
                            If Not PrnLPT Then
                                小票抬头 &= ClassPrintTicket.EscNew & ESC & "|2rC                " & multi_leng_str.pay4card_txt & des & FormatNumber_SaleTitcktTotalDiamelBits(ov.VISA.Value) & vbNewLine
                            Else
                                If PrnLPT Then
                                    小票抬头 &= ("                " & multi_leng_str.pay4card_txt & des & FormatNumber_SaleTitcktTotalDiamelBits(ov.VISA.Value)) & vbNewLine
                                End If
                            End If
                        End If
                        ' A positive PayOthers prints the amount taken from pay_info.其他; a
                        ' negative PayOthers instead prints the stored negative value under the
                        ' voucher label, as the Chinese comment below notes.
                        If ov.PayOthers.Value > 0 Then
                            OneLineWords1 = OneLineWords - Len(multi_leng_str.pay4others_txt) - Len(FormatNumber_SaleTitcktTotalDiamelBits(pay_info.其他)) - 18
                            If OneLineWords1 < 0 Then OneLineWords1 = 0
                            Dim Line00 As String
                            Try
                                Line00 = Line0.PadRight(OneLineWords1, " ")
                            Catch exa As Exception
                                Line00 = " "
                            End Try

                            If Not PrnLPT Then
                                小票抬头 &= ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4others_txt & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.其他) & vbNewLine
                            Else
                                If PrnLPT Then
                                    小票抬头 &= ("              " & multi_leng_str.pay4others_txt & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.其他)) & vbNewLine
                                End If
                            End If
                        Else
                            '找给客户的代金券打印到待付款
                            If ov.PayOthers.Value < 0 Then
                                OneLineWords1 = OneLineWords - Len(multi_leng_str.vale_txt) - Len(FormatNumber_SaleDiamelBits(pay_info.其他)) - 18
                                If OneLineWords1 < 0 Then OneLineWords1 = 0
                                Dim Line00 As String
                                Try
                                    Line00 = Line0.PadRight(OneLineWords1, " ")
                                Catch exa As Exception
                                    Line00 = " "
                                End Try
                                If Not PrnLPT Then
                                    小票抬头 &= ClassPrintTicket.EscNew & "              " & multi_leng_str.vale_txt & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(ov.PayOthers.Value) & vbNewLine
                                Else
                                    If PrnLPT Then
                                        小票抬头 &= ("              " & multi_leng_str.vale_txt & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(ov.PayOthers.Value)) & vbNewLine
                                    End If
                                End If
                            End If
                        End If
                        If ov.Bank.Value <> 0 Then
                            If Not PrnLPT Then
                                小票抬头 &= ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4banco_txt & des & FormatNumber_SaleTitcktTotalDiamelBits(ov.Bank.Value) & vbNewLine
                            Else
                                If PrnLPT Then
                                    小票抬头 &= ("              " & multi_leng_str.pay4banco_txt & des & FormatNumber_SaleTitcktTotalDiamelBits(ov.Bank.Value)) & vbNewLine
                                End If
                            End If
                        End If
                        Try
                            ' Cash line uses pay_info.现金 rather than the stored Cash column; the
                            ' surrounding Try drops only this line on failure.
                            If pay_info.现金 <> 0 Then
                                OneLineWords1 = OneLineWords - Len(multi_leng_str.pay4cash_txt) - Len(FormatNumber_SaleTitcktTotalDiamelBits(pay_info.现金)) - 18
                                If OneLineWords1 < 0 Then OneLineWords1 = 0
                                Dim Line00 As String
                                Try
                                    Line00 = Line0.PadRight(OneLineWords1, " ")
                                Catch exa As Exception
                                    Line00 = " "
                                End Try
                                If Not PrnLPT Then
                                    小票抬头 &= ClassPrintTicket.EscNew & "              " & multi_leng_str.pay4cash_txt & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.现金) & vbNewLine
                                Else
                                    If PrnLPT Then
                                        小票抬头 &= ("              " & multi_leng_str.pay4cash_txt & Line00 & FormatNumber_SaleTitcktTotalDiamelBits(pay_info.现金)) & vbNewLine
                                    End If
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        ' 实收 is the change held in pay_info.找钱, not the amount received; it drives
                        ' both the change and pending lines below.
                        Dim 实收 = (pay_info.找钱)
                        Dim 其他 = (pay_info.其他)
                        '票价大于0 且 客户现金付款超出票价 或 没找钱就使用客户的代金券
                        '改为用客户代金券付款没找钱，打印当次产生的新代金券 20201104
                        If ov.SubTotal > 0 AndAlso 其他 > ov.SubTotal AndAlso pay_info.找钱 > 0 OrElse 使用代金券余额不退现金打印新的代金券 Then
                            应找钱 = multi_leng_str.TransVoucherID_txt
                            vale_print = True
                        Else
                            应找钱 = multi_leng_str.change_txt
                        End If
                        ' Width of the gap before the change amount, using the unformatted
                        ' ToString of 实收, so it matches the raw value printed on the positive
                        ' lines.
                        OneLineWords1 = OneLineWords - Len(应找钱) - Len(实收.ToString) - 18
                        If OneLineWords1 < 0 Then OneLineWords1 = 0
                        Dim LineChange = Line0.PadRight(OneLineWords1, " ")
                        '待付款数量不为0则打印
                        If My.Settings.Order_Out_Pedido Then
                            If Not PrnLPT Then
                                If 实收 > 0 Then
                                    小票抬头 &= ESC & "|bC" & ESC & "|2rC              " & 应找钱 & LineChange & 实收 & vbNewLine & vbNewLine
                                End If
                                If 实收 < 0 Then
                                    小票抬头 &= ESC & "|bC" & ESC & "|2rC              " & multi_leng_str.Pendiente_txt & " " & LineChange & FormatNumber_SaleDiamelBits(-实收) & vbNewLine & vbNewLine
                                End If
                            Else
                                If 实收 > 0 Then
                                    小票抬头 &= "              " & 应找钱 & LineChange & 实收 & vbNewLine & vbNewLine
                                End If
                                If 实收 < 0 Then
                                    小票抬头 &= "              " & multi_leng_str.Pendiente_txt & " " & LineChange & FormatNumber_SaleTitcktTotalDiamelBits(-实收) & vbNewLine & vbNewLine
                                End If
                            End If
                        Else
                            If Not PrnLPT Then
                                If 实收 <> 0 Then
                                    小票抬头 &= ESC & "|bC" & ESC & "|2rC              " & 应找钱 & LineChange & 实收 & vbNewLine & vbNewLine
                                End If
                            Else
                                If PrnLPT Then
                                    If 实收 <> 0 Then
                                        小票抬头 &= "              " & 应找钱 & LineChange & 实收 & vbNewLine & vbNewLine
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
            ' 小票税率 is appended exactly as the caller passed it, with no padding or line break
            ' added here.
            If My.Settings.TicketPrintHead1 Then
                Try
                    小票抬头 &= 小票税率
                Catch ex As Exception
                End Try
            End If
            '印底头
            Try
                ' Footer text starts as foot_txt; it may be prefixed with parking info or replaced
                ' by the voucher footer below.
                Dim Line00 As String = My.Settings.foot_txt
                Try
                    ' Parking info is prefixed once and then cleared together with
                    ' Public_ParkingCard, so the next ticket does not repeat it. A Nothing value
                    ' throws on Length and is ignored.
                    If ClassParking.ParkingInfoES.Length > 0 Then
                        Line00 = ClassParking.ParkingInfoES & vbNewLine & Line00
                        ClassParking.ParkingInfoES = ""
                        Public_ParkingCard = ""
                    End If
                Catch ex As Exception
                End Try
                Try
                    ' Grouping is Not((A OrElse 其他 >= 0) AndAlso B) OrElse vale_print, where A is
                    ' 单据金额 >= 0 AndAlso 应收 >= 0 and B is SubTotal <= 0 OrElse 其他 <= SubTotal
                    ' OrElse 找钱 <= 0. With SubTotal 30.00, 其他 50.00 and 找钱 20.00, B is False, so
                    ' the voucher footer is chosen.
                    If Not ((pay_info.单据金额 >= 0 AndAlso pay_info.应收 >= 0 OrElse pay_info.其他 >= 0) AndAlso
                            (ov.SubTotal <= 0 OrElse pay_info.其他 <= ov.SubTotal OrElse pay_info.找钱 <= 0)) OrElse vale_print Then
                        If Not My.Settings.ValeUseOtherTicket AndAlso Not OrderValeUseTicketFoot Then
                            Line00 = My.Settings.foot_txt_Vale
                        End If
                    End If
                Catch ex As Exception
                End Try
                Dim Line01 = My.Settings.foot_txt2
                '标题3，联系电话
                Dim Line02 = My.Settings.foot_txt3

                ' Shows AlbaranID by default and is blanked by NoShowOID, but an invoiced order
                ' always replaces it with the invoice label, so Fac1 overrides NoShowOID.
                Dim Inva_prifix = multi_leng_str.menber_number_txt & " " & ov.AlbaranID.Value
                If My.Settings.NoShowOID Then
                    Inva_prifix = " "
                End If
                If Fac1 Then
                    If My.Settings.Use3SerialFacturaID Then
                        Inva_prifix = multi_leng_str.InvoiceID_txt & ": " & 多套发票前缀
                    Else
                        Inva_prifix = multi_leng_str.InvoiceID_txt & ": " & ov.FacturaID
                    End If
                End If
                ' PadRight pads to a total width, not by a count. Width 42, a 10-character prefix
                ' and a 12-character tax label give a width of 20, so the prefix grows by 10
                ' spaces before the label is appended.
                Dim OneLineWords1a = OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt)
                If OneLineWords1a < 0 Then OneLineWords1a = 0
                Inva_prifix = Inva_prifix.PadRight(OneLineWords1a, " ")
                ' Only on reprints: "auto" prints the localized duplicate text, "." prints a blank
                ' line, and any other non-empty value is printed literally.
                If Total_ticket_OK AndAlso Ticket_dublicadotxt.Length > 0 Then
                    If Ticket_dublicadotxt = "auto" Then
                        小票抬头 &= vbNewLine & multi_leng_str.duplicate_txt & vbNewLine
                    Else
                        If Ticket_dublicadotxt = "." Then
                            小票抬头 &= vbNewLine & "  " & vbNewLine
                        Else
                            小票抬头 &= vbNewLine & "  " & Ticket_dublicadotxt & vbNewLine
                        End If
                    End If
                End If
                If PrnLPT Then
                    ' The invoice or order number line with the tax-included label appears only
                    ' for tax-inclusive orders or when ImpAllNO is set.
                    If ov.TaxInclude OrElse My.Settings.ImpAllNO Then
                        小票抬头 &= vbNewLine & Inva_prifix & multi_leng_str.TicketIvaInclu_txt & vbNewLine
                    End If
                    小票抬头 &= Line0 & vbNewLine
                    小票抬头 &= Line00 & vbNewLine
                    If Line01 <> "" Then
                        小票抬头 &= "  " & Line01 & vbNewLine
                    End If
                    If Line02 <> "" Then
                        小票抬头 &= "  " & Line02 & vbNewLine
                    End If
                Else
                    If ov.TaxInclude OrElse My.Settings.ImpAllNO Then
                        小票抬头 &= ESC & vbNewLine & ClassPrintTicket.EscNew & ESC & "|bC" & ESC & "|cA" & Inva_prifix & multi_leng_str.TicketIvaInclu_txt & vbNewLine
                    End If
                    小票抬头 &= ClassPrintTicket.EscNew & Line0 & vbNewLine
                    小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line00 & vbNewLine
                    If Line01 <> "" Then
                        小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line01 & vbNewLine
                    End If
                    If Line02 <> "" Then
                        小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line02 & vbNewLine
                    End If
                End If
                ' Kept as the raw status string; the points block compares it to the literal
                ' "已结账".
                Dim sqlstring2 = ov.Status

                Try
                    ' Prepaid-balance line when the payment used customer prepayment and points
                    ' are not being saved to the prepaid account. If the ConsumerOnPurchase lookup
                    ' fails, 0 is printed.
                    If pay_info.使用客户预付款 AndAlso My.Settings.OrderPuntoSaveToPre = False Then
                        Dim sumpre As Decimal = 0
                        Try
                            sumpre = Convert.ToDecimal(SQL_quiry1("SELECT   ConsumerOnPurchase FROM Customers WHERE   (CustomerID = " & ov.Customers.CustomerID & ")", False, False))
                        Catch ex As Exception
                        End Try
                        小票抬头 &= vbNewLine & "[ C." & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(sumpre)
                    End If
                Catch ex As Exception
                End Try
                Try
                    ' Prepaid points mode: shows the current balance, plus prelss when it is
                    ' non-zero. With SubTotal 80.00, PayOthers 20.00 and a 0.05 rate, prelss is
                    ' 4.00, or 3.00 when OrderPuntoSaveToPreNoIncOthers excludes other payments.
                    ' prelss is printed unformatted.
                    If My.Settings.OrderPuntoSaveToPre AndAlso VIPID IsNot Nothing Then
                        Dim sumpre As Decimal = 0
                        Try
                            sumpre = Convert.ToDecimal(SQL_quiry1("SELECT   ConsumerOnPurchase FROM Customers WHERE   (CustomerID = " & ov.Customers.CustomerID & ")", False, False))
                        Catch ex As Exception
                        End Try
                        Dim prelss = ov.SubTotal * (puntoRate)
                        If My.Settings.OrderPuntoSaveToPreNoIncOthers Then
                            prelss = (ov.SubTotal - ov.PayOthers.Value) * (puntoRate)
                        End If
                        If prelss = 0 Then
                            小票抬头 &= vbNewLine & "VIP:[" & VIPID & "] " & ov.Customers.CompanyName & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(sumpre)
                        Else
                            小票抬头 &= vbNewLine & "VIP:[" & VIPID & "] " & ov.Customers.CompanyName & multi_leng_str.Account_txt & "  +" & prelss & "  " & multi_leng_str.Total_ticket_txt & ":" & FormatNumber_SaleDiamelBits(sumpre)
                        End If
                    End If
                Catch ex As Exception
                End Try
                Try
                    ' Points line only for settled orders with a VIP and a positive points rate.
                    ' The source of the consumption total depends on RemotePunto and on whether
                    ' the points server is online.
                    If My.Settings.OrdersPunto AndAlso sqlstring2 = "已结账" AndAlso VIPID IsNot Nothing AndAlso My.Settings.OrderPuntoRate > 0 Then
                        Try
                            If My.Settings.RemotePunto Then
                                If Not VIP_puntoserver_online Then
                                    ' Server offline: the local ConsumerOnOrder is used and marked
                                    ' with the offline text. Integer division gives whole points,
                                    ' so 257 with a rate of 10 shows 25.
                                    Dim consume_on_order As Decimal = _state.fsql.Select(Of CustomersLite)().Where(Function(x) x.CustomerID = ov.Customers.CustomerID).First().ConsumerOnOrder.GetValueOrDefault()
                                    consume_on_order = consume_on_order \ My.Settings.OrderPuntoRate
                                    小票抬头 &= vbNewLine & "VIP:[" & VIPID & "] " & ov.Customers.CompanyName & multi_leng_str.LocalAccount_txt & Int(consume_on_order) & multi_leng_str.VIPServeroffline_txt
                                Else
                                    ' Server online: the remote database is queried by VIPID; any
                                    ' failure is logged and the points line is left out.
                                    Dim f_pundo As IFreeSql = fsql_Punto()
                                    Try
                                        Dim consume_on_order As Decimal = f_pundo.Select(Of CustomersLite)().Where(Function(a) a.VIPID = VIPID AndAlso a.VIPID.Length > 0).First(Function(a) a.ConsumerOnOrder.Value)
                                        consume_on_order = consume_on_order \ My.Settings.OrderPuntoRate
                                        小票抬头 &= vbNewLine & "VIP:[" & VIPID & "] " & ov.Customers.CompanyName & multi_leng_str.AccountPoint_txt & Int(consume_on_order) & vbNewLine
                                    Catch ex As Exception
                                        _logger.LogInformation(DsDebug("") & vbNewLine & ex.Message)
                                    End Try
                                End If

                            Else
                                '客户订单上累计消费金额
                                If My.Settings.OrderPuntoRate > 0 Then
                                    Dim consume_on_order As Decimal = _state.fsql.Select(Of CustomersLite)().Where(Function(x) x.CustomerID = ov.Customers.CustomerID).First().ConsumerOnOrder.GetValueOrDefault()
                                    consume_on_order = consume_on_order \ My.Settings.OrderPuntoRate
                                    小票抬头 &= vbNewLine & "VIP:[" & VIPID & "] " & ov.Customers.CompanyName & multi_leng_str.AccountPoint_txt & Int(consume_on_order)
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Catch ex As Exception
                End Try
                ' Voucher and balance section: runs unless this is a reprint, although ReportHide
                ' or DelDB force it even on reprints. The condition mirrors the footer choice but
                ' uses the stored SubTotal and PayOthers.
                If AuthoritysOld.ReportHide OrElse AuthoritysOld.DelDB OrElse Not Total_ticket_OK Then
                    Dim pricetotal As Decimal = pay_info.应收
                    Dim 其他付款 As Decimal = ov.PayOthers.Value
                    If Not ((ov.SubTotal >= 0 AndAlso pricetotal >= 0 OrElse 其他付款 >= 0) AndAlso (ov.SubTotal <= 0 OrElse 其他付款 <= ov.SubTotal OrElse pay_info.找钱 <= 0)) OrElse vale_print Then
                        '20200803 代金票不打印在订单小票中
                        If My.Settings.ValeUseOtherTicket Then
                            ' With ValeUseOtherTicket, the sale text built so far is parked in
                            ' prn_ticket_sera and 小票抬头 restarts empty, so the voucher part
                            ' accumulates separately; the two are swapped back before printing.
                            prn_ticket_sera = 小票抬头
                            小票抬头 = ""
                        End If
                        Dim saldoCliente As Decimal = 0
                        Try
                            saldoCliente = Convert.ToDecimal(SQL_quiry1("SELECT   ConsumerOnPurchase FROM      Customers WHERE   (CustomerID = " & ov.Customers.CustomerID & ")", False, False))
                        Catch ex As Exception
                        End Try
                        ''C.20打印客户充值余额或客户账户余额
                        If My.Settings.ImpValeCid1 Then
                            小票抬头 &= vbNewLine & "[ C." & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(saldoCliente) & vbNewLine
                        Else
                            ' Without ImpValeCid1 the balance line is skipped for CustomerID 1;
                            ' with it the line prints for every customer.
                            If Not ov.Customers.CustomerID = 1 Then
                                小票抬头 &= vbNewLine & "[ C." & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & multi_leng_str.Account_txt & FormatNumber_SaleDiamelBits(saldoCliente) & vbNewLine
                            End If
                        End If
                        ''C.20打印卖出产品后没有找零的代金券
                        If ov.SubTotal < 0 OrElse vale_print Then
                            小票抬头 &= multi_leng_str.NO_Voucher_txt & OrderID & vbNewLine
                            ' A negative subtotal prints its absolute value as the voucher amount;
                            ' otherwise the formatted change from pay_info.找钱 is used.
                            If ov.SubTotal < 0 Then
                                小票抬头 &= multi_leng_str.Voucher_txt & -ov.SubTotal & " " & My.Settings.Sys_Default_Currency & vbNewLine
                            Else
                                小票抬头 &= multi_leng_str.Voucher_txt & FormatNumber_SaleDiamelBits(pay_info.找钱) & "  " & My.Settings.Sys_Default_Currency & vbNewLine
                            End If
                            If My.Settings.ValeNoPrnSignaturestamp = False Then
                                小票抬头 &= multi_leng_str.Voucher1_txt & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine
                                小票抬头 &= multi_leng_str.Voucher1_txt & vbNewLine
                            End If
                            If My.Settings.OrderUseSerialValeNO Then
                                ' Serial voucher barcode: OrderID 7 gives "D007" and 45 gives
                                ' "D0045"; IDs of three or more digits use the lowercase form,
                                ' such as "d123".
                                barcodeNo = "d" & OrderID
                                Try
                                    If OrderID.ToString.Length < 3 Then
                                        barcodeNo = "D00" & OrderID
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        End If
                    End If
                End If
                ' A missing config key makes ToString throw. That jumps to the Catch below, which
                ' skips the buffer swap and the transfer-shop line.
                If CBool(ConfigLocalOld.cfgs.Item("TicketFootPrintOrderIdBarcode").ToString) Then
                    ' OrderID 5 becomes "05"; longer IDs are used as they are. The value is
                    ' cleared again after the print loop.
                    barcodeFoot = OrderID.ToString
                    Try
                        If OrderID.ToString.Length < 2 Then
                            barcodeFoot = "0" & OrderID
                        End If
                    Catch ex As Exception
                    End Try
                End If
                '终端信息，条形码
                小票抬头 &= vbNewLine
                ' Transfer tickets end with a line naming the destination customer by ID and
                ' company name.
                If 出票类型为调货单进价售价为空 Then
                    小票抬头 &= multi_leng_str.TrasToOtherShop_txt & "[" & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & "***   " & vbNewLine
                End If
                ' Swaps the buffers so that 小票抬头 again holds the sale ticket and prn_ticket_sera
                ' holds the voucher part, which is printed as a second ticket with foot_txt_Vale
                ' appended.
                If prn_ticket_sera.Length > 0 Then
                    Dim ui = 小票抬头
                    小票抬头 = prn_ticket_sera
                    prn_ticket_sera = ui
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
            ' Any failure in the body above ends up here: a message box is shown and 小票带数量 is
            ' cleared, which suppresses every later guarded print.
            MsgBox("Ticket Details", MsgBoxStyle.Information, "Sale")
            小票带数量 = False
        End Try

        Dim tnx As String = ""
        Try
            ' When TicketWithGuid is on, the order's sn column is read and passed to the print
            ' forms; otherwise an empty string is passed.
            If ConfigLocalOld.cfgs.Item("TicketWithGuid") IsNot Nothing AndAlso CBool(ConfigLocalOld.cfgs.Item("TicketWithGuid").ToString) Then
                tnx = _state.fsql.Select(Of OrdersLite)().Where(Function(a) a.OrderID = OrderID).First(Function(a) a.sn)
            End If
            ' Called once with the complete text, before any copies are printed.
            _printService.处理票脚(小票抬头, OrderID)
            ' Prints AlbaranP copies; a value of 0 or less prints nothing but still clears
            ' barcodeFoot afterwards.
            For i35 As Integer = 1 To My.Settings.AlbaranP
                If My.Settings.OrderSaveTime Then
                    ' Only the in-memory order is changed, so the printed date becomes
                    ' RequiredDate; repeating the assignment on each copy has the same effect.
                    ov.OrderDate = ov.RequiredDate
                End If
                If PrnLPT Then
                    If 小票带数量 Then
                        FormTicketLPT.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                    End If
                    If prn_ticket_sera.Length > 0 Then
                        If 小票带数量 Then
                            FormTicketLPT.PrintTicket(prn_ticket_sera & vbNewLine & My.Settings.foot_txt_Vale, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                        End If
                        ' barcodeNo is cleared after the last copy only when a separate voucher
                        ' ticket was printed; otherwise it stays set for later use.
                        If i35 = My.Settings.AlbaranP Then barcodeNo = ""
                    End If
                Else
                    ' Preview replaces printing: the text goes into the preview form's
                    ' RichTextBox, and 小票带数量 is not checked on this path.
                    If My.Settings.PRINT_PREVIEW Then
                        FormPrintPreview.Show()
                        FormPrintPreview.RichTextBox1.Text = ""
                        FormPrintPreview.RichTextBox1.Text = 小票抬头
                    Else
                        If 小票带数量 Then
                            FormTicketHead.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                        End If
                    End If
                    If prn_ticket_sera.Length > 0 Then
                        If My.Settings.PRINT_PREVIEW Then
                            FormPrintPreview.Show()
                            FormPrintPreview.RichTextBox1.Text = ""
                            FormPrintPreview.RichTextBox1.Text = prn_ticket_sera & vbNewLine & My.Settings.foot_txt_Vale
                        Else
                            If 小票带数量 Then
                                FormTicketHead.PrintTicket(prn_ticket_sera & vbNewLine & My.Settings.foot_txt_Vale, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                            End If
                        End If
                        If i35 = My.Settings.AlbaranP Then barcodeNo = ""
                    End If
                End If
            Next
            barcodeFoot = ""
        Catch ex As Exception
        End Try
        '打印未提货的客户编号 10 20
        If ov.SubTotal > 0 Then
            ' Underpaid orders recompute the shortfall from the stored payments. With
            ' Order_Out_Pedido, the customer line is appended and the whole sale text is printed
            ' once more through FormTicketHead, whatever PrnLPT says.
            Dim v_other = ov.VISA.Value + ov.PayOthers.Value + ov.Bank.Value + ov.Cash.Value - ov.SubTotal
            If v_other < 0 AndAlso My.Settings.Order_Out_Pedido Then
                小票抬头 &= ESC & "|bC" & ESC & "|2rC" & multi_leng_str.NO_client_txt & ov.Customers.CustomerID & "    " & ov.Customers.CompanyName & vbNewLine
                If 小票带数量 Then
                    '打印未提货的客户编号 10 20
                    FormTicketHead.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, "")
                End If
            End If
        End If
        Try
            ' A gift ticket requested at payment rebuilds 小票抬头 from scratch, with item lines from
            ' FormTicket.PrintTicket2 and the number line prefixed with Copy_txt, so the returned
            ' text becomes this gift ticket.
            If pay_info.礼品单 Then
                Dim OneLineWords2 = OneLineWords - 5 - 5 - 3 - 6 - 1
                If OneLineWords2 < 10 Then OneLineWords2 = 10
                Dim LeftPad = multi_leng_str.DescribcionGift_txt
                LeftPad = LeftPad.PadRight(OneLineWords - 4, " ")
                小票抬头 = LeftPad & "    " & vbNewLine
                ' Line0 is empty at this point, so this produces a full ruler of OneLineWords
                ' dashes.
                Line0 = Line0.PadRight(OneLineWords, "-")
                小票抬头 &= (Line0) & vbNewLine
                '报关单商品 税号 类型 数量
                FormTicket.Show()
                FormTicket.PrintTicket2(OrderID)
                小票抬头 &= FormTicket.TicketNew
                FormTicket.Close()
                小票抬头 &= Line0 & vbNewLine
                Line0 = ""
                Try
                    Dim Line00 As String = My.Settings.foot_txt
                    Dim Line01 = My.Settings.foot_txt2
                    '标题3，联系电话
                    Dim Line02 = My.Settings.foot_txt3
                    Dim Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & ov.AlbaranID.Value
                    If My.Settings.NoShowOID Then
                        Inva_prifix = " "
                    End If
                    If Fac1 Then
                        If My.Settings.Use3SerialFacturaID Then
                            Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & 多套发票前缀
                        Else
                            Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & ov.FacturaID
                        End If
                    End If
                    ' Padding is applied only when the computed width is positive, so long
                    ' prefixes stay as they are.
                    If (OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt)) > 0 Then
                        Inva_prifix = Inva_prifix.PadRight(OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                    End If
                    If PrnLPT Then
                        小票抬头 &= ESC & vbNewLine & ClassPrintTicket.EscNew & ESC & "|bC" & multi_leng_str.TicketGift_txt & vbNewLine & Inva_prifix & vbNewLine
                    Else
                        小票抬头 &= ESC & vbNewLine & ClassPrintTicket.EscNew & ESC & "|bC" & ESC & "|cA" & multi_leng_str.TicketGift_txt & vbNewLine & Inva_prifix & vbNewLine
                    End If

                    小票抬头 &= ClassPrintTicket.EscNew & Line0 & vbNewLine
                    小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line00 & vbNewLine
                    If Line01 <> "" Then
                        小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line01 & vbNewLine
                    End If
                    If Line02 <> "" Then
                        小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line02 & vbNewLine
                    End If
                    '终端信息，条形码
                    小票抬头 &= vbNewLine
                    If 出票类型为调货单进价售价为空 Then
                        小票抬头 &= multi_leng_str.TrasToOtherShop_txt & "[" & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & "***   " & vbNewLine
                    End If
                Catch ex As Exception
                End Try
                Try
                    For i3 As Integer = 1 To My.Settings.AlbaranP
                        If PrnLPT Then
                            If My.Settings.PRINT_PREVIEW Then
                                ' On the LPT path with preview on, a message box pauses before
                                ' each copy, and the copy is still printed.
                                MsgBox("continue ")
                            End If
                            If 小票带数量 Then
                                FormTicketLPT.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                            End If
                        Else
                            If 小票带数量 Then
                                ' The non-LPT gift copies each use a new FormTicketHead instance
                                ' rather than the default form instance used elsewhere.
                                Dim x As FormTicketHead = New FormTicketHead
                                x.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                            End If
                        End If
                    Next
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
        ' Voucher ticket block, skipped on reprints unless ReportHide or DelDB is set. Any exit
        ' through lbtotxt still reaches the advert print below.
        If AuthoritysOld.ReportHide OrElse AuthoritysOld.DelDB OrElse Not si_fac Then
            Try
                ' Only when pay_info.打印代金券 is set and SubTotal is positive. 小票抬头 is cleared first,
                ' so a skipped voucher leaves an empty return value.
                If pay_info.打印代金券 Then
                    If ov.SubTotal <= 0 Then
                        GoTo lbtotxt
                    End If
                    Dim OneLineWords1a = OneLineWords - 5 - 5 - 3 - 6 - 1
                    小票抬头 = ""
                    Line0 = Line0.PadRight(OneLineWords, "-")
                    ' The voucher amount comes from ClassOrders.CheckVale with the subtotal, other
                    ' payments and 不带星号产品合计; a zero result skips the voucher.
                    Dim qq3 = ClassOrders.CheckVale(ov.SubTotal, ov.PayOthers.Value, 不带星号产品合计)
                    '返回现金存入代金券
                    If _公共.appSetting.VoucherPrintAfterCheckout Then
                        If qq3 = 0 Then
                            GoTo lbtotxt
                        End If
                        小票抬头 &= Line0 & vbNewLine & multi_leng_str.VoucherDto_txt & FormatNumber_SaleDiamelBits(qq3) & " " & My.Settings.Sys_Default_Currency & vbNewLine
                    Else
                        ' Without VoucherPrintAfterCheckout only the whole part is used: 12.60
                        ' prints 12, and 0.80 is treated as zero and skips the voucher.
                        If Int(qq3) = 0 Then
                            GoTo lbtotxt
                        End If
                        小票抬头 &= Line0 & vbNewLine & multi_leng_str.VoucherDto_txt & Int(qq3) & " " & My.Settings.Sys_Default_Currency & vbNewLine
                    End If
                    小票抬头 &= Line0 & vbNewLine
                    Line0 = ""
                    Try
                        Dim Line00 As String = My.Settings.foot_txt_Vale
                        Dim Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & ov.AlbaranID.Value
                        If My.Settings.NoShowOID Then
                            Inva_prifix = " "
                        End If
                        If Fac1 Then
                            If My.Settings.Use3SerialFacturaID Then
                                Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & 多套发票前缀
                            Else
                                Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & ov.FacturaID
                            End If
                        End If
                        If (OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt)) > 0 Then
                            Inva_prifix = Inva_prifix.PadRight(OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                        End If
                        If PrnLPT Then
                            小票抬头 &= ESC & vbNewLine & ESC & multi_leng_str.TicketVoucherDto_txt & vbNewLine & Inva_prifix & vbNewLine
                            小票抬头 &= ESC & Line0 & vbNewLine
                            小票抬头 &= Line00 & vbNewLine
                        Else
                            小票抬头 &= ESC & vbNewLine & ClassPrintTicket.EscNew & ESC & "|bC" & ESC & "|cA" & multi_leng_str.TicketVoucher_txt & vbNewLine & Inva_prifix & vbNewLine
                            小票抬头 &= ClassPrintTicket.EscNew & Line0 & vbNewLine
                            小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line00 & vbNewLine
                        End If
                        ' Serial vouchers add a number line, optional signature lines and barcode
                        ' "V" plus OrderID, such as "V007" for 7. This barcodeNo is not cleared in
                        ' this method.
                        If My.Settings.OrderUseSerialValeNO Then
                            小票抬头 &= multi_leng_str.NO_VoucherV_txt & OrderID & vbNewLine
                            If My.Settings.ValeNoPrnSignaturestamp = False Then
                                小票抬头 &= multi_leng_str.Voucher1_txt & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine
                                小票抬头 &= multi_leng_str.Voucher1_txt & vbNewLine
                            End If
                            barcodeNo = "V" & OrderID
                            Try
                                If OrderID.ToString.Length < 3 Then
                                    barcodeNo = "V00" & OrderID
                                End If
                            Catch ex As Exception
                            End Try
                        End If

                        '终端信息，条形码
                        小票抬头 &= vbNewLine
                        If 出票类型为调货单进价售价为空 Then
                            小票抬头 &= multi_leng_str.TrasToOtherShop_txt & "[" & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & "***   " & vbNewLine
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        For i122 As Integer = 1 To My.Settings.AlbaranP
                            If My.Settings.PRINT_PREVIEW Then
                                MsgBox("continue ")
                            End If

                            If PrnLPT Then
                                If 小票带数量 Then
                                    FormTicketLPT.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                                End If
                            Else
                                If 小票带数量 Then
                                    FormTicketHead.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                                End If
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
lbtotxt:

            '打印小票结束
            Try
                ' The advert text goes directly to DirectPrint_Port on port "9100", after the
                ' vouchers and only inside this non-reprint block.
                If My.Settings.TickADEnable Then
                    Class_ESC_POS.Prn_txt(ConfigLocalOld.cfgs.Item("TickADText").ToString, "", "", "", "", My.Settings.DirectPrint_Port, "9100", False, False, False, False)
                End If
            Catch ex As Exception
            End Try
        End If
        ' This block runs only on a first print, and only when the subtotal exceeds the configured
        ' threshold. A toast is shown, then it builds and prints the gift ticket, unless one was
        ' asked for at payment (pay_info.礼品单) and printed above.
        If Not si_fac Then
            '自动打印礼品单
            If CBool(ConfigLocalOld.cfgs.Item("OrdersAutoPrintGiftTicket").ToString) Then
                ' The threshold is read from config and compared as Decimal; the sale must be
                ' strictly greater. A missing key throws out of the method, because this block has
                ' no enclosing Try.
                If Convert.ToDecimal(ov.SubTotal) > Convert.ToDecimal(ConfigLocalOld.cfgs.Item("OrdersAutoPrintGiftTicketValue").ToString) Then
                    FormExtensions.ToastOrders("自动出礼品兑换单", Rookie.Component.AlertType.Success)
                    Try
                        If Not pay_info.礼品单 Then
                            If ov.SubTotal <= 0 Then
                                GoTo lbtotxt2
                            End If
                            ' The layout below repeats the requested gift ticket: a description
                            ' header, PrintTicket2 item lines, the Copy_txt number line and the
                            ' foot texts.
                            Dim OneLineWords1a = OneLineWords - 5 - 5 - 3 - 6 - 1
                            小票抬头 = multi_leng_str.DescribcionGift_txt.PadRight(OneLineWords - 4, " ") & "    " & vbNewLine
                            Line0 = Line0.PadRight(OneLineWords, "-")
                            小票抬头 &= Line0 & vbNewLine
                            FormTicket.Show()
                            FormTicket.PrintTicket2(OrderID)
                            小票抬头 &= FormTicket.TicketNew
                            FormTicket.Close()
                            小票抬头 &= Line0 & vbNewLine

                            Line0 = ""
                            Try
                                Dim Line00 As String = My.Settings.foot_txt
                                Dim Line01 = My.Settings.foot_txt2
                                Dim Line02 = My.Settings.foot_txt3
                                Dim Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.menber_number_txt & " " & ov.AlbaranID.Value
                                If My.Settings.NoShowOID Then
                                    Inva_prifix = " "
                                End If
                                If Fac1 Then
                                    If My.Settings.Use3SerialFacturaID Then
                                        Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & 多套发票前缀
                                    Else
                                        Inva_prifix = multi_leng_str.Copy_txt & multi_leng_str.InvoiceID_txt & ": " & ov.FacturaID
                                    End If
                                End If
                                If (OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt)) > 0 Then
                                    Inva_prifix = Inva_prifix.PadRight(OneLineWords - Len(Inva_prifix) - Len(multi_leng_str.TicketIvaInclu_txt), " ")
                                End If
                                If PrnLPT Then
                                    小票抬头 &= ESC & vbNewLine & ClassPrintTicket.EscNew & ESC & "|bC" & multi_leng_str.TicketGift_txt & vbNewLine & Inva_prifix & vbNewLine
                                Else
                                    小票抬头 &= ESC & vbNewLine & ClassPrintTicket.EscNew & ESC & "|bC" & ESC & "|cA" & multi_leng_str.TicketGift_txt & vbNewLine & Inva_prifix & vbNewLine
                                End If
                                小票抬头 &= ClassPrintTicket.EscNew & Line0 & vbNewLine
                                小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line00 & vbNewLine
                                If Line01 <> "" Then 小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line01 & vbNewLine
                                If Line02 <> "" Then 小票抬头 &= ESC & "|bC" & ESC & "|cA" & Line02 & vbNewLine

                                '终端信息，条形码
                                小票抬头 &= vbNewLine
                                If 出票类型为调货单进价售价为空 Then
                                    小票抬头 &= multi_leng_str.TrasToOtherShop_txt & "[" & ov.Customers.CustomerID & "] " & ov.Customers.CompanyName & "***   " & vbNewLine
                                End If
                            Catch ex As Exception
                            End Try
                            Try
                                ' The auto gift ticket is printed AlbaranP times with the same
                                ' preview pause and 小票带数量 guard as the voucher copies.
                                For i122 As Integer = 1 To My.Settings.AlbaranP
                                    If My.Settings.PRINT_PREVIEW Then
                                        MsgBox("continue ")
                                    End If
                                    If PrnLPT Then
                                        If 小票带数量 Then
                                            FormTicketLPT.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                                        End If
                                    Else
                                        If 小票带数量 Then
                                            FormTicketHead.PrintTicket(小票抬头, ov.OrderDate, ov.OrderDate, Fac1, 0, tnx)
                                        End If
                                    End If
                                Next
                            Catch ex As Exception
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
lbtotxt2:
                End If
            End If
        End If
        ' The returned text is whichever ticket was built last: the sale ticket, the gift ticket,
        ' or the voucher text (empty when the voucher was skipped).
        Return 小票抬头
    End Function
End Class
End Namespace
