' Pushes sale lines to a customer-facing pole display over a serial port, mirrors them to an
' on-screen monitor form, and posts receipt text to an online print endpoint. SendSerialData is
' the entry point. It joins name, price and quantity with tabs and hands that string to
' SendDSP2monito. It then picks a path by DSPType: LED8N reformats just the price and goes through
' SendSerialData2 to SendSer, while every other type starts SendSer1 on a background thread.
' SendSer1 and SendSer both take serialPortLock, so one thread at a time opens the configured
' port, writes one frame and closes it again. Serial failures are swallowed by empty Catch blocks,
' so a missing or busy port does not reach the caller.
Namespace tienda_Sql
Friend Class 客显接口
    ''' <summary>
    ''' Shared by SendSer1 and SendSer so the background threads take turns on the single port named
    ''' in ListBoxSerialPortNames; without it two threads could try to open the same port at once
    ''' and one write would be lost silently.
    ''' </summary>
    Private Shared ReadOnly serialPortLock As New Object

    ''' <summary>
    ''' 发送消息到客显
    ''' </summary>
    Friend Shared Sub SendSerialData(Name As String, Price As String, Cant As String)
        ''倒数第一行放商品名和数量，最后一行放总金额
        Dim msg As String = Name & vbTab & Price & vbTab & Cant
        ''发送到调试信息到副显

        SendDSP2monito(msg)
        ' An empty setting or "none" in any letter case means no pole display is attached; the
        ' on-screen mirror above has already been updated, so only the serial part is skipped.
        If My.Settings.ListBoxSerialPortNames.Length = 0 Or My.Settings.ListBoxSerialPortNames.ToLower = "none" Then
            Return
        End If
        Select Case My.Settings.DSPType
            Case "LED8N"
                Try

                    ' Formats with MainSaleDiamelBits decimals and no digit grouping, then turns a
                    ' comma decimal separator into a dot, e.g. "12,5" with 2 decimals in a comma
                    ' culture becomes "12,50" and then "12.50". A non-numeric Price throws and the
                    ' empty Catch drops the update.
                    Price = FormatNumber(Price, CInt(My.Settings.MainSaleDiamelBits), , , TriState.False).Replace(",", ".")
                    SendSerialData2(Price)
                Catch ex As Exception

                End Try
                Return
            Case Else

                ' The port write runs on a background thread so the sale screen does not wait on
                ' serial I/O, and IsBackground lets the process exit while a write is still
                ' pending.
                Dim th As New System.Threading.Thread(AddressOf SendSer1)
                th.IsBackground = True
                th.Start(msg)
                Return
        End Select



    End Sub

    ''' <summary>
    ''' 发送序列信息到串口
    ''' </summary>
    ''' <param name="Name2"></param>
    Friend Shared Sub SendSer1(ByVal Name2 As String)
        SyncLock serialPortLock
        Try
            If My.Settings.ListBoxSerialPortNames.Length = 0 Or My.Settings.ListBoxSerialPortNames.ToLower = "none" Then
                Return
            End If
            If Name2.Length = 0 Then
                Return
            End If

            Dim Cant As String

            Dim msg(3) As String

            ' Split replaces the four-slot array declared above. A string with fewer than three
            ' tab fields makes msg(1) or msg(2) throw, which the outer Catch swallows, so nothing
            ' is sent; SendSerialData always supplies three fields.
            msg = Name2.Split(vbTab)

            Dim Name As String = msg(0)
            Dim Price As String = msg(1)

            Cant = msg(2)

            Dim baudRate = 2400 '请修改波特率
            Dim chk_head = vbFormFeed
            Select Case My.Settings.DSPType
                Case "DSP400"
                    '1	0000 0000	房间：00    分机号：00	输入固定值
                    '2 	0000 0000	房间：00    分机号：00	输入 固定值
                    '3-22	XXXX XXXX	输入欢迎光临

                    '23	0000 0000	第一位输入数量：
                    '24	10000 0000	第二位输入数量：
                    '25	0000 XXXX	第一位金额
                    '26-30	0000 XXXX	输入0
                    '31	0000 XXXX	输入0
                    '32	10000 XXXX	第2位金额：
                    '33-37	0000 XXXX	输入0
                    '38	0000 XXXX	输入.
                    '39-40	0000 XXXX	小数点后2位数值：0 0
                    '0000 : 清除客户显示器的屏幕显示数字，数字清零
                    '0001 : 电脑数字按比例1:1输出到客户显示器 ，如光标处输入 5菜单数量增加1则在客户显示屏显示数字001  7则增加1个5，则数字变为0075
                    '0010 : 电脑数字按比例1:1输出到客户显示器 ，如光标处输入 5菜单数量增加1则在客户显示屏显示数字501  7则增加1个5，则数字变为0057

                    If Name.Length > 20 Then
                        Name = Name.Remove(20, Name.Length - 20)
                    End If
                    ' Either branch leaves baudRate equal to the DSP_botelv setting; a non-numeric
                    ' setting throws here and the frame is dropped.
                    If CDbl(My.Settings.DSP_botelv) <> 9600 Then
                        baudRate = CInt(My.Settings.DSP_botelv)
                    Else
                        baudRate = 9600
                    End If
                    '请修改波特率
                    chk_head = vbFormFeed
                    'BH200的特殊指令 form feed \f指令
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)

                        If Cant.Length > 0 Then
                            Cant = Cant + " x " + Price
                            ' Form feed, then the name padded to DSPLine, then "qty x price"
                            ' right-aligned so that it plus a space and the currency code fills
                            ' another DSPLine columns. Example: DSPLine 20, currency "EUR", Cant
                            ' "2", Price "3.50" gives "2 x 3.50" padded to 16 columns, then "
                            ' EUR". Longer values are not cut, so they run past the line width.
                            port.WriteLine(chk_head + Name.PadRight(System.Convert.ToInt32(My.Settings.DSPLine)) + Cant.PadLeft(System.Convert.ToInt32(My.Settings.DSPLine - My.Settings.Sys_Default_Currency.Length - 1)) + " " + My.Settings.Sys_Default_Currency)
                        Else
                            port.WriteLine(chk_head + Name.PadRight(System.Convert.ToInt32(My.Settings.DSPLine)) + Price.PadLeft(System.Convert.ToInt32(My.Settings.DSPLine - My.Settings.Sys_Default_Currency.Length - 1)) + " " + My.Settings.Sys_Default_Currency)
                        End If

                    End Using
                Case "BH" '和DSP400相同只有第二行，幸好数字不会超过8位，暂时不影响
                    '1	0000 0000	房间：00    分机号：00	输入固定值
                    '2 	0000 0000	房间：00    分机号：00	输入 固定值
                    '3-22	XXXX XXXX	输入欢迎光临

                    '23	0000 0000	第一位输入数量：
                    '24	10000 0000	第二位输入数量：
                    '25	0000 XXXX	第一位金额
                    '26-30	0000 XXXX	输入0
                    '31	0000 XXXX	输入0
                    '32	10000 XXXX	第2位金额：
                    '33-37	0000 XXXX	输入0
                    '38	0000 XXXX	输入.
                    '39-40	0000 XXXX	小数点后2位数值：0 0
                    '0000 : 清除客户显示器的屏幕显示数字，数字清零
                    '0001 : 电脑数字按比例1:1输出到客户显示器 ，如光标处输入 5菜单数量增加1则在客户显示屏显示数字001  7则增加1个5，则数字变为0075
                    '0010 : 电脑数字按比例1:1输出到客户显示器 ，如光标处输入 5菜单数量增加1则在客户显示屏显示数字501  7则增加1个5，则数字变为0057

                    baudRate = 2400
                    '请修改波特率
                    chk_head = vbFormFeed
                    'BH200的特殊指令 form feed \f指令
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)

                        ' This type shows only the price, left-aligned in eight columns after the
                        ' form feed.
                        port.WriteLine(chk_head + Price.PadRight(8))

                    End Using

                Case "LED8N"
                    baudRate = 2400
                    '请修改波特率
                    chk_head = "" & Chr(27) & "QA"
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)


                        ' Sends the raw tab-joined string rather than a formatted line, and ends
                        ' it with a bare CR through Write instead of WriteLine.
                        port.Write(chk_head + Name2 + vbCr)

                    End Using
                Case Else

                    If CDbl(My.Settings.DSP_botelv) <> 9600 Then
                        baudRate = CInt(My.Settings.DSP_botelv)
                    Else
                        baudRate = 9600
                    End If
                    '请修改波特率
                    chk_head = vbFormFeed
                    'BH200的特殊指令 form feed \f指令
                    If Name.Length > 20 Then
                        Name = Name.Substring(0, 20)
                    End If
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)

                        ' Fixed 20-column layout that ignores DSPLine: the name in 20 columns,
                        ' then the price right-aligned so that price, a space and the currency
                        ' code make another 20.
                        port.WriteLine(chk_head + Name.PadRight(20) + Price.PadLeft(20 - My.Settings.Sys_Default_Currency.Length - 1) + " " + My.Settings.Sys_Default_Currency)

                    End Using
            End Select

        Catch ex As Exception
        End Try
        End SyncLock
    End Sub


    ''' <summary>
    ''' 发送消息到扩展客显
    ''' </summary>
    ''' <param name="Msg"></param>
    Friend Shared Sub SendSerialData2(ByVal Msg As String)
        ' SendSer runs on its own background thread, while the monitor mirror below runs on the
        ' calling thread at once, so the screen can update before the port does.
        Dim th As New System.Threading.Thread(AddressOf SendSer)
        th.IsBackground = True
        th.Start(Msg)
        SendDSP2monito2(Msg)
    End Sub

    ''' <summary>
    ''' Mirrors a SendSerialData string to FormDSP2monitor only while FormDSP2monitor_runing is
    ''' True. A string with no tab is shown as is, and three fields are laid out like the DSP400
    ''' serial line. A string with exactly two fields makes msg(2) throw, and the Catch then shows
    ''' the raw text with its tabs.
    ''' </summary>
    Friend Shared Sub SendDSP2monito(ByVal Name2 As String)

        Try
            If FormDSP2monitor_runing = True Then
                Dim msg(3) As String

                msg = Name2.Split(vbTab)
                If msg.Length = 1 Then
                    FormDSP2monitor.setMsg(Name2)
                    Return
                End If
                Dim Name As String = msg(0)
                Dim Price As String = msg(1)
                Dim Cant As String = msg(2)
                If Name.Length > 20 Then
                    Name = Name.Substring(0, 20)
                End If
                If Cant.Length > 0 Then
                    Cant = Cant + " x " + Price
                    FormDSP2monitor.setMsg(Name.PadRight(System.Convert.ToInt32(My.Settings.DSPLine)) + Cant.PadLeft(System.Convert.ToInt32(My.Settings.DSPLine - My.Settings.Sys_Default_Currency.Length - 1)) + " " + My.Settings.Sys_Default_Currency)
                Else
                    FormDSP2monitor.setMsg(Name.PadRight(System.Convert.ToInt32(My.Settings.DSPLine)) + Price.PadLeft(System.Convert.ToInt32(My.Settings.DSPLine - My.Settings.Sys_Default_Currency.Length - 1)) + " " + My.Settings.Sys_Default_Currency)
                End If


            End If
        Catch ex As Exception
            FormDSP2monitor.setMsg(Name2)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors a price-only string. Vertical style uses setMsg2; otherwise it calls SendDSP2monito,
    ''' which finds no tab and shows the text unchanged.
    ''' </summary>
    Friend Shared Sub SendDSP2monito2(ByVal Msg As String)
        Try
            If FormDSP2monitor_runing = True Then
                If My.Settings.DSP2minitorConfigStyleVertical = True Then
                    FormDSP2monitor.setMsg2(Msg)
                Else
                    SendDSP2monito(Msg)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 发送序列信息到串口
    ''' </summary>
    ''' <param name="Msg"></param>
    Friend Shared Sub SendSer(Msg As String)
        SyncLock serialPortLock
        Try
            If My.Settings.ListBoxSerialPortNames.Length = 0 Or My.Settings.ListBoxSerialPortNames.ToLower = "none" Then
                Return
            End If
            If Msg.Length = 0 Then
                Return
            End If

            Dim baudRate = 2400 '请修改波特率
            Dim chk_head = vbFormFeed
            Select Case My.Settings.DSPType
                Case "DSP400"
                    ' Unlike SendSer1, this path ignores DSP_botelv and always uses 9600 baud.
                    baudRate = 9600
                    'BH200的特殊指令 form feed \f指令
                    chk_head = vbFormFeed
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)
                        ' Msg is written as given after a form feed; no padding or currency is
                        ' added on this path.
                        port.WriteLine(vbFormFeed + Msg)
                    End Using
                Case "BH" '和DSP400相同只有第二行，幸好数字不会超过8位，暂时不影响
                    '1	0000 0000	房间：00    分机号：00	输入固定值
                    '2 	0000 0000	房间：00    分机号：00	输入 固定值
                    '3-22	XXXX XXXX	输入欢迎光临

                    '23	0000 0000	第一位输入数量：
                    '24	10000 0000	第二位输入数量：
                    '25	0000 XXXX	第一位金额
                    '26-30	0000 XXXX	输入0
                    '31	0000 XXXX	输入0
                    '32	10000 XXXX	第2位金额：
                    '33-37	0000 XXXX	输入0
                    '38	0000 XXXX	输入.
                    '39-40	0000 XXXX	小数点后2位数值：0 0
                    '0000 : 清除客户显示器的屏幕显示数字，数字清零
                    '0001 : 电脑数字按比例1:1输出到客户显示器 ，如光标处输入 5菜单数量增加1则在客户显示屏显示数字001  7则增加1个5，则数字变为0075
                    '0010 : 电脑数字按比例1:1输出到客户显示器 ，如光标处输入 5菜单数量增加1则在客户显示屏显示数字501  7则增加1个5，则数字变为0057

                    baudRate = 2400
                    '请修改波特率
                    chk_head = vbFormFeed
                    'BH200的特殊指令 form feed \f指令
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)
                        port.WriteLine(vbFormFeed + Msg)
                    End Using

                Case "LED8N"
                    baudRate = 2400
                    '请修改波特率
                    chk_head = "" & Chr(27) & "QA"
                    Using port = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, baudRate, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)


                        port.Write(chk_head + Msg + vbCr)

                    End Using
                ' Other display types get nothing from this path.
                Case Else
            End Select

        Catch ex As Exception
        End Try
        End SyncLock
    End Sub

    Friend Shared Sub Play_waring(Msg As String)

    End Sub

    Friend Shared Function PiPrint(print As String) As String
        ' vbNewLine is replaced first, so a CR LF pair becomes one literal "\n" instead of two.
        ' The text is then percent-encoded as a whole before it goes into the URL.
        print = System.Uri.EscapeDataString(print.Replace(vbNewLine, "\n").Replace(vbLf, "\n").Replace(vbCr, "\n"))
        ' PrinterPiSerial is appended as stored; only the print text was escaped above.
        print = ClassDDNS.URL_quavevo + "/app/printonline/add.php?MM_insert=add" + "&sn=" + My.Settings.PrinterPiSerial + "&print=1&print_txt=" + print
        ' Returns whatever GetHttpFile gives back for this URL.
        Return GetHttpFile(print, "")
    End Function
End Class
End Namespace
