' Works out the parking charge for a ticket read at checkout. The ticket is parsed as fixed-width
' fields whose widths come from settings: an entry prefix, a type code, the entry HHmm, the entry
' ddMMyy and a ticket number. Tickets with the wrong length or type are rejected. Otherwise the
' code prices the parked minutes after subtracting free minutes earned by the purchase total. It
' fills the shared info texts, the exit barcode text and the amount due, then shows
' FormParkingInfo in the bottom-right corner of the screen.
Imports DORVOLIO.vb

Namespace tienda_Sql
Class ClassParking
    ''' <summary>
    ''' The four shared fields are reset on every call to CheckParkingPay, so they only hold the
    ''' results of the latest ticket.
    ''' </summary>
    Friend Shared ParkingInfo As String = ""
    Friend Shared ParkingInfoES As String = ""
    Friend Shared ParkingBarcodeExitTxt As String = ""
    Friend Shared ParkingNeedPay As Decimal = 0 '停车所需支付金额


    ''' <summary>
    ''' Returns the amount to pay, or a large sentinel value. 999999999999 means a wrong length or
    ''' any exception, 999999999997 means a ticket of the paid type, and 999999999998 means any
    ''' other non-entry type.
    ''' </summary>
    Friend Shared Function CheckParkingPay(ParkingCard As String, NumericUpDownTotal As Decimal, DateTimePicker3 As Date) As Decimal
        Dim ParkingFreeLimit As Boolean = MsSQL.GetSettings2("ParkingFreeLimit", 2, "False")
        Dim Public_ParkingCardx = ParkingCard '临时转储
        Public_ParkingCard = "" '全局变量

        Try
            ' Makes sure a Products row with code and barcode 'parking' exists; any failure is
            ' ignored so pricing still goes ahead.
            SQL_quiry1("if NOT exists (select ProductID from Products where barcode=N'parking' or UserCode=N'parking') INSERT INTO Products ([UserCode], [BarCode], [ProductName], [PricePurchase], [UnitPrice],[Tax]) VALUES ('parking',N'parking',N'Parking',1,1,N'0.21')", False, False)
        Catch ex As Exception
        End Try

        ParkingInfo = ""
        ParkingInfoES = ""
        ParkingBarcodeExitTxt = ""
        ParkingNeedPay = 0

        Try
            If ParkingCard.Length = 0 Then ParkingCard = InputBox("Numero de ticket entra:", "PARKING")
            ParkingCard = ParkingCard.Replace("  ", "")

            ' The expected length is the sum of the five field widths, which is 3+1+4+6+6 = 20
            ' with the default settings.
            Dim ParkingFixedLength As Integer = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 2, "3")) +
                    Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FType_Numeric", 2, "1")) +
                    Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FTime_Numeric", 2, "4")) +
                    Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FDate_Numeric", 2, "6")) +
                    Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_F_NumericTicketNO", 2, "6"))

            If ParkingCard.Length <> ParkingFixedLength Then
                MsgBox("停车票号码异常长度不符合预设长度")
                Return 999999999999D
            End If

            ParkingInfo = "停车票 : " & vbCrLf & ParkingCard & vbCrLf
            ParkingInfoES = "Tickets de entrada : " & vbCrLf & ParkingCard & vbCrLf

            ' The entry prefix is kept in ParseBuy so it can start the exit barcode text; each
            ' later Substring drops the field just consumed.
            Dim txt0 = ParkingCard.Substring(0, Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 2, "3")))
            Dim ParseBuy = txt0
            ParkingCard = ParkingCard.Substring(txt0.Length, ParkingCard.Length - txt0.Length)
            txt0 = ParkingCard.Substring(0, Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FType_Numeric", 2, "1")))
            Dim TickenType = Convert.ToInt32(txt0)

            ' The paid type is checked before the entry type, so a paid ticket is reported as
            ' expired rather than as abnormal.
            If Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_Buy", 2, "3")) = TickenType Then
                MsgBox("停车票是过期的")
                Return 999999999997D
            End If

            ' Only the configured entry type, 0 by default, may be priced; any other type is
            ' rejected as abnormal.
            If Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_Ent", 2, "0")) <> TickenType Then
                MsgBox("停车票号码异常")
                Return 999999999998D
            End If

            Public_ParkingCard = Public_ParkingCardx
            ParkingCard = ParkingCard.Substring(txt0.Length, ParkingCard.Length - txt0.Length)

            txt0 = ParkingCard.Substring(0, Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FTime_Numeric", 2, "4")))
            ' The first four characters of the time field are read as hours and minutes, so the
            ' time width must be at least 4.
            Dim HH = txt0.Substring(0, 2)
            Dim mm = txt0.Substring(2, 2)
            ParkingCard = ParkingCard.Substring(txt0.Length, ParkingCard.Length - txt0.Length)

            txt0 = ParkingCard.Substring(0, Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FDate_Numeric", 2, "6")))
            Dim dd As String = txt0.Substring(0, 2)
            Dim MonthTxt As String = txt0.Substring(2, 2)
            ' The two-digit year gets a "20" prefix. An impossible day, month or time makes the
            ' Date constructor throw, and the outer Catch then returns 999999999999.
            Dim yy As String = "20" & txt0.Substring(4, 2)

            Dim DateTimePicker10 As Date = New Date(Convert.ToInt32(yy), Convert.ToInt32(MonthTxt), Convert.ToInt32(dd), Convert.ToInt32(HH), Convert.ToInt32(mm), 0)
            ParkingInfo &= " 入库时间 : " & vbCrLf & Format(DateTimePicker10, "d/MM/yyyy HH:mm") & vbCrLf
            ParkingInfo &= " 出库时间 : " & vbCrLf & Format(DateTimePicker3, "d/MM/yyyy HH:mm") & vbCrLf
            ParkingInfoES &= " Hora de entrada : " & vbCrLf & Format(DateTimePicker10, "d/MM/yyyy HH:mm") & vbCrLf
            ParkingInfoES &= " Hora de cobrados : " & vbCrLf & Format(DateTimePicker3, "d/MM/yyyy HH:mm") & vbCrLf

            ParkingCard = ParkingCard.Substring(txt0.Length, ParkingCard.Length - txt0.Length)
            txt0 = ParkingCard.Substring(0, Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_F_NumericTicketNO", 2, "6")))

            Dim orignalNumberticket = txt0
            Dim Buy = ParseBuy
            Dim addphrase = MsSQL.GetSettings2("ParkingRate_Buy", 2, "3").PadLeft(Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FType_Numeric", 2, "1"))).Replace(" ", "0") 'Ticket TYPE code
            Buy = Buy & addphrase

            addphrase = Format(DateTimePicker3, "HHmm").PadLeft(Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FTime_Numeric", 2, "4"))).Replace(" ", "0")
            Buy = Buy & addphrase

            addphrase = Format(DateTimePicker3, "dMMyy").PadLeft(Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_FDate_Numeric", 2, "6"))).Replace(" ", "0")
            Buy = Buy & addphrase

            addphrase = orignalNumberticket.ToString.PadLeft(Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_F_NumericTicketNO", 2, "6"))).Replace(" ", "0")
            Buy = Buy & addphrase

            ParkingBarcodeExitTxt = Buy
            Buy = BarcodeMaker.StringToCode128(Buy.Replace("  ", ""))
            'Date2 -Date1
            Dim diff = DateDiff(DateInterval.Minute, DateTimePicker10, DateTimePicker3)
            Dim ParkingRate_Fix As Boolean = MsSQL.GetSettings2("ParkingFix", 2, "False")
            Dim ParkingRate_1 As Integer = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_1", 2, "1"))
            Dim Diff2 As Long = 0
            If diff > 0 Then
                Diff2 = diff
                If ParkingRate_Fix Then
                    ' In fixed mode the minutes are rounded up to whole blocks of ParkingRate_1.
                    ' For example, 100 minutes with 15-minute blocks becomes 7 × 15 = 105.
                    diff = Convert.ToInt64(Math.Ceiling(diff / ParkingRate_1) * ParkingRate_1)
                End If
            End If
            ParkingInfo &= " 停车时间 : " & vbCrLf & 分钟转小时(Diff2) & " " & vbCrLf
            ParkingInfoES &= " Duracion de parking : " & vbCrLf & 分钟转小时(Diff2) & " " & vbCrLf

            Dim ParkingRate_GratisTime As Integer = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_GratisTime", 2, "10"))
            Dim ParkingRate_Gratis As Integer = 0

            ' Stays shorter than the grace time cost nothing. Otherwise the discount tiers are
            ' tried from 06 down to 02, and the first tier whose threshold is above zero and
            ' reached by the purchase total wins.
            If diff < ParkingRate_GratisTime Then
                diff = 0
            Else
                If NumericUpDownTotal >= Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_06", 2, "0.00")) And Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_06", 2, "0.00")) > 0 Then
                    diff -= Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_6", 2, "0"))
                    ParkingRate_Gratis = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_6", 2, "0"))
                ElseIf NumericUpDownTotal >= Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_05", 2, "0.00")) And Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_05", 2, "0.00")) > 0 Then
                    diff -= Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_5", 2, "0"))
                    ParkingRate_Gratis = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_5", 2, "0"))
                ElseIf NumericUpDownTotal >= Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_04", 2, "0.00")) And Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_04", 2, "0.00")) > 0 Then
                    diff -= Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_4", 2, "0"))
                    ParkingRate_Gratis = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_4", 2, "0"))
                ElseIf NumericUpDownTotal >= Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_03", 2, "0.00")) And Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_03", 2, "0.00")) > 0 Then
                    diff -= Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_3", 2, "0"))
                    ParkingRate_Gratis = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_3", 2, "0"))
                ElseIf NumericUpDownTotal >= Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_02", 2, "10.00")) And Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_02", 2, "10.00")) > 0 And ParkingFreeLimit Then
                    diff -= Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_2", 2, "60"))
                    ParkingRate_Gratis = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_2", 2, "60"))
                ElseIf NumericUpDownTotal >= Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_02", 2, "10.00")) And Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_02", 2, "10.00")) > 0 Then
                    Dim ParkingRate_02 As Decimal = Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_02", 2, "10.00"))
                    Dim ParkingRate_2 As Integer = Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_2", 2, "60"))
                    Dim GratisMultiply = NumericUpDownTotal / ParkingRate_02
                    diff -= Convert.ToInt32(ParkingRate_2 * GratisMultiply)
                    ParkingRate_Gratis = Convert.ToInt32(ParkingRate_2 * GratisMultiply)
                End If
            End If

            Dim ParkingTime As Long = 0
            Dim ParkingTotalNeedPay As Decimal = 0
            If ParkingRate_Gratis > 0 Then
                ParkingInfo &= " 免费时间 : " & vbCrLf & 分钟转小时(ParkingRate_Gratis) & " " & vbCrLf
                ParkingInfoES &= " Duracion de gratuito : " & vbCrLf & 分钟转小时(ParkingRate_Gratis) & " " & vbCrLf
            End If

            ' Nothing is charged when ParkingFreeLimit is on, and also when the free minutes cover
            ' the whole stay; in both cases the result is 0.
            If diff > 0 And ParkingFreeLimit = False Then
                ParkingTime = diff
                ' The per-minute price is the block rate divided by the block length. In fixed
                ' mode, 105 minutes at 1.8 per 15 minutes costs 105 × 0.12 = 12.6, which is 7
                ' blocks × 1.8.
                Dim ParkingPricePerMinute = Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_01", 2, "1.8")) / Convert.ToInt32(MsSQL.GetSettings2("ParkingRate_1", 2, "1"))
                ParkingTotalNeedPay = diff * ParkingPricePerMinute
                Dim ParkingStartingFee = Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_StartingFee", 2, "0"))
                ' A positive starting fee acts as a minimum charge.
                If ParkingStartingFee > 0 Then
                    If ParkingTotalNeedPay < ParkingStartingFee Then
                        ParkingTotalNeedPay = ParkingStartingFee
                    End If
                End If
                ParkingInfo &= " 计费时间 : " & vbCrLf & 分钟转小时(diff) & " " & vbCrLf
                ParkingInfoES &= " Duracion de pagar : " & vbCrLf & 分钟转小时(diff) & " " & vbCrLf

                If ParkingRate_Fix Then
                    ParkingInfo &= " 费　　率 : " & vbCrLf & FormatNumber(Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_01", 2, "1.8")), 4) & " Euros/每" & ParkingRate_1 & " 分钟" & vbCrLf
                Else
                    ParkingInfo &= " 费　　率 : " & vbCrLf & FormatNumber(ParkingPricePerMinute, 4) & " Euros/分钟" & vbCrLf
                End If

                ParkingInfo &= " 停车费用 : " & vbCrLf & FormatNumber_SaleDiamelBits(ParkingTotalNeedPay) & vbCrLf
                ParkingNeedPay = ParkingTotalNeedPay

                If ParkingRate_Fix Then
                    ParkingInfoES &= FormatNumber(Convert.ToDecimal(MsSQL.GetSettings2("ParkingRate_01", 2, "1.8")), 4) & " Euros/cada " & ParkingRate_1 & " minutos" & vbCrLf
                Else
                    ParkingInfoES &= " Euros/minutos : " & vbCrLf & FormatNumber(ParkingPricePerMinute, 4) & vbCrLf
                End If
                ParkingInfoES &= " Parking Total : " & vbCrLf & FormatNumber_SaleDiamelBits(ParkingTotalNeedPay) & vbCrLf
            End If

            ' The form is shown and hidden once before its size is read. It is then placed against
            ' the bottom-right of the working area and shown on top.
            FormParkingInfo.Show()
            FormParkingInfo.Hide()
            FormParkingInfo.TopMost = True
            FormParkingInfo.Left = My.Computer.Screen.WorkingArea.Width - FormParkingInfo.Width
            FormParkingInfo.Top = My.Computer.Screen.WorkingArea.Height - FormParkingInfo.Height
            FormParkingInfo.Show()
            Return ParkingTotalNeedPay

        Catch ex As Exception
            MsgBox("error:" & ex.Message)
            Return 999999999999D
        End Try

    End Function

    ''' <summary>
    ''' Formats a number of minutes as hours and minutes, with both parts padded to at least two
    ''' digits.
    ''' </summary>
    Friend Shared Function 分钟转小时(mins As Long) As String
        '获取小时 
        Dim hours As Long = mins \ 60
        '获取剩余的分钟 
        Dim lastm As Long = mins - 60 * hours
        ' For example, 150 minutes gives 2 hours and 30 minutes, which is "02:30". From 100 hours
        ' up, the hour part has more than two digits.
        Dim result As String = hours.ToString.PadLeft(2, "0") & ":" & lastm.ToString.PadLeft(2, "0")

        Return result
    End Function

End Class
End Namespace
