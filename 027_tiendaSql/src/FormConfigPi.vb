' A settings form for testing a receipt printer in three ways: through the PiPrint call on 客显接口,
' by writing a ticket to a temp file and sending it to a Windows printer share with the print
' command, or by sending it over a raw TCP socket. The last two share PrintTicket, which builds
' the ticket text. That text is a shop header with date and machine name, then the detail text
' with the optional barcodeNo added. Each sender adds blank lines and a GS 'V' sequence after the
' ticket.
Namespace tienda_Sql
Public Class FormConfigPi

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The test text has a 50-character ruler line so the printed width can be checked by eye.
        ' Only the exact reply "ADD OK" counts as success.
        Dim re = 客显接口.PiPrint("test print from " + vbNewLine + "1234567890123456789012345678901234567890ABCDEFGHI" + vbNewLine + "----5---10----5---10----5---10----5---10----5---10" & HWFingerPrinterKey)
        If re = "ADD OK" Then
            MsgBox("测试成功")
        Else
            MsgBox("测试失败，请检查网络或者设置")
        End If

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim strPrint As String

        strPrint = PrintTicket("xxx" + vbNewLine + "NO.COD." + Me.TextBox2.Text, Now, Now, True)
        ' Four blank lines and the GS 'V' sequence are added after the ticket, so they come after
        ' the detail text.
        strPrint = strPrint & vbNewLine & vbNewLine & vbNewLine & vbNewLine & Chr(&H1D) & "V" + Chr(&H1)
        ' Append is False, so each click overwrites the file. ASCII encoding turns any non-ASCII
        ' character into '?'.
        My.Computer.FileSystem.WriteAllText(AppTempPath & "\prnfile.txt", strPrint, False, System.Text.Encoding.ASCII)

        Dim CommandLine1 As String = "print /D:" & My.Settings.PrinterForNetwork & " " & AppTempPath & "\prnfile.txt"
        ' Window style 0 runs the print command hidden. Shell returns without waiting, so print
        ' errors are never seen here.
        Dim intReturnValue As Integer = Shell(CommandLine1, 0)
    End Sub

    ''' <summary>
    ''' Returns the header plus Details even if a step fails, because the text built so far is
    ''' returned at the end.
    ''' </summary>
    Function PrintTicket(ByVal Details As String, ByVal date1 As DateTime, ByVal date2 As DateTime, ByVal TaxNoWW As Boolean, Optional ByVal PrnHead As Integer = 0) As String
        Dim strPrint As String = ""
        Dim headertype As String = ""

        Try
            Dim prnType As String = My.Settings.CashDrawer
            ' Any setting other than the two known models shows a message and falls back to the
            ' SRP350 header type.
            Select Case prnType
                Case "SPR-350"
                    headertype = "SRP350"
                Case "SPR-270"
                    headertype = "SRP270"
                Case Else
                    MsgBox("未选择打印机类型,使用默认类型SRP350")
                    headertype = "SRP350"
            End Select

        Catch ex As Exception

        End Try
        Dim lblEntrega As String = "Entraga"
        Dim lblTarget As String = "Visa"
        Dim lblVale As String = "Pagar a Vale"
        Dim lblTransfer As String = "Transferir a Vale"
        Dim lblCambio As String = "Cambio"
        Dim lblFechaHora As String = "Fecha.Hora"

        Dim lblNo As String = "  No."
        Dim lblNumFac As String = "Num.Factura"
        Dim lblNumVale As String = "Num.Vale"
        Dim lblTotal As String = "Total"
        Dim lblBase As String = "Base"
        Dim lblIVA As String = "IVA Impuesto"
        Dim lblMesa As String = "Tel/Tabla"
        Dim prn_age As String = "  Imp.:"
        ' The labels just set are replaced here, so the ticket uses this second set of words.
        Try
            lblEntrega = "Eepeces"
            lblTarget = "CB/Cheque"
            lblVale = "Bon"

            lblCambio = "A Rendre"
            lblFechaHora = "Date"

            lblNo = "Commande"
            lblNumFac = "Facture"
            lblNumVale = "Bon"
            lblTotal = "Ttc"
            lblBase = "Dont HT"
            lblIVA = "Dont TVA 19.60%"
            lblMesa = "Tel/Table"
        Catch ex As Exception
            MsgBox("Select Lang Err" & ex.Message)
        End Try

        ' Width of the separator lines: PadRight on an empty string gives 42 '-' or 42 '='
        ' characters.
        Dim prn_width As Integer = 42
        Dim prn_name As String = "Shop name"
        Dim prn_als As String = "nic name"
        Dim prn_nif As String = "NIF B00000000"
        Dim prn_adr As String = "calle sol,5"
        Dim prn_loc As String = "madrid"
        Dim prn_prv As String = "Madrid"
        Dim prn_pcd As String = "28000"
        Dim prn_tfn As String = "910000000"
        Dim prn_fax As String = ""
        Dim prn_tks As String = "gracias por xxx"
        Dim prn_web As String = ""
        Dim prn_open_en As String = ""
        Dim prn_open_wd As String = ""
        Dim prn_hey As String = ""
        Dim prn_hes As String = ""

        ' Hour and minute are not padded, so 9:05 gives "  9:5".
        Dim nHora As String = "  " + Now.Hour().ToString + ":" + Now.Minute().ToString
        Try
            ' In a .NET format, '/' is the culture's date separator. The Replace turns a '-'
            ' separator back into '/'.
            prn_hey = Format(date1, "d/M/yyyy")
            prn_hey = prn_hey.Replace("-", "/")
            prn_hes = Format(date2, "d/M/yyyy")
            prn_hes = prn_hes.Replace("-", "/")
        Catch ex As Exception

        End Try
        If prn_hey.IndexOf("0:00") > 0 Then
            prn_hey = prn_hey.Replace("0:00", nHora)
            prn_hes = prn_hes.Replace("0:00", nHora)
        End If

        ' Despite the name, this holds GS (0x1D), the prefix of every printer command built below.
        Dim cESC As String = Chr(&H1D)

        Try

            Dim PrnLine As String = ""
            PrnLine = PrnLine.PadRight(prn_width, "-")
            Dim PrnLine2 As String = ""
            PrnLine2 = PrnLine2.PadRight(prn_width, "=")
            Try

                ' GS '!' is followed by a size byte taken from the prn_LPTFont setting, so the
                ' shop name prints at that size. NewFontSize(0) is added after the name.
                strPrint = strPrint & cESC & "!" & Chr(Convert.ToInt32(My.Settings.prn_LPTFont)) & prn_name & vbNewLine & ClassPrintTicket.NewFontSize(0)
                If prn_als <> "" Then
                    strPrint = strPrint & prn_als & vbNewLine
                End If
                strPrint = strPrint & prn_nif & vbNewLine
                strPrint = strPrint & prn_adr & "," & prn_loc & vbNewLine

                strPrint = strPrint & prn_pcd & " " & prn_prv & vbNewLine
                Try
                    If prn_tfn.Length <> 0 Then

                        strPrint = strPrint & "Tel. " & prn_tfn
                    End If
                Catch ex As Exception
                End Try
                Try
                    If prn_fax.Length <> 0 Then
                        strPrint = strPrint & "  Fax. " & prn_fax
                    End If
                Catch ex As Exception

                End Try
                strPrint = strPrint & vbNewLine
                strPrint = strPrint & PrnLine2 & vbNewLine

                strPrint = strPrint & lblFechaHora & ": " & prn_hey

                ' When the two days differ, any nHora text is removed from the whole ticket so
                ' far. Then "  -  " and the end date are appended, giving one date range.
                If prn_hey <> prn_hes Then
                    strPrint = strPrint.Replace(nHora, "") + "  -  " + prn_hes
                End If
                strPrint = strPrint & prn_age & Environment.MachineName & vbNewLine
                strPrint = strPrint & vbNewLine
            Catch ex As Exception
                MsgBox("POS Ticket Head")
            End Try

            If barcodeNo.Length > 0 Then
                If Details.IndexOf("No.ser") <> -1 Then
                    ' The length byte counts the two "{B" bytes as well as the code, so a
                    ' 6-character barcodeNo sends 8.
                    Details = Details & vbNewLine & cESC & "H2" & cESC & "kI" & Chr(barcodeNo.Length + 2) & Chr(&H7B) & "B" & barcodeNo
                End If
                If Details.IndexOf("NO.COD.") <> -1 Then
                    ' The buttons pass "NO.COD." plus TextBox2 as Details, so this branch adds
                    ' barcodeNo as plain text after that code.
                    Details = Details + barcodeNo
                End If
            End If

            strPrint = strPrint & Details & vbNewLine

            PrintTicket = strPrint

        Catch ex As Exception
            MsgBox("LPT Ticket ERR" & ex.Message)
            ' The error is also shown in the form title. The partial text is still returned on the
            ' next line.
            Me.Text = "   LPT POS打印代码 " & ex.Message
        End Try
        PrintTicket = strPrint
    End Function


    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://blog.example/2015-04-getting-a-usb-receipt-printer-working-on-windows")
    End Sub

    Private Sub FormConfigPi_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Fills TextBox2 with a sample share path. The print buttons use this text after
        ' "NO.COD.".
        TextBox2.Text = "\\127.0.0.1\x"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim strPrint As String

        strPrint = PrintTicket("xxx" + vbNewLine + "NO.COD." + Me.TextBox2.Text, Now, Now, True)
        strPrint = strPrint & vbNewLine & vbNewLine & vbNewLine & vbNewLine & Chr(&H1D) & "V" + Chr(&H1)

        ' 建立socket, 並將利用此 socket 將資料存在 fd
        Try
            ' Using closes the socket even if Connect or Send throws. An invalid IP text, an
            ' invalid port, or a refused connection all end in the catch below. The port text is
            ' converted to a number implicitly.
            Using fd As New System.Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, Net.Sockets.SocketType.Stream, Net.Sockets.ProtocolType.Tcp)
            ' 定義了一個要連線的對象( IP Address, Port )
            Dim endpoint As New System.Net.IPEndPoint(System.Net.IPAddress.Parse(Me.TextBoxIP.Text), Me.NumPort.Text)
            ' 開啟 socket 的連線
            fd.Connect(endpoint)
            ' 對端於 port 開放的 process 後紿它一些資料
            fd.Send(System.Text.Encoding.ASCII.GetBytes(strPrint))
            ' 關閉連線
            fd.Close()
            End Using
            ' Success is reported once Send returns. No reply is read from the printer.
            MsgBox("IP Ticket OK")
        Catch ex As Exception
            MsgBox("IP Ticket ERR" & ex.Message)
        End Try


    End Sub
End Class
End Namespace
