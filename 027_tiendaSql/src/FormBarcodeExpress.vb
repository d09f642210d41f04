' A barcode label printing form. Scanning or typing a code and pressing Enter runs Findcode, which
' looks the product up by BarCode or UserCode and shows its name, code and price. Printing, by
' button, F12 or a timer, looks the product up again and sends the label one of two ways. One is
' the TSC library when the Pro setting is on. The other is a hand-built ESC/POS byte string routed
' to a shared printer, an IP printer or a local port. The pname, pcode and pprice fields carry the
' lookup result from Findcode to the print routine, so Findcode must run first.
Namespace tienda_Sql
Public Class FormBarcodeExpress
    Private Sub FormBarcodeExpress_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        TextBoxBarcode.Focus()
    End Sub

    ''' <summary>
    ''' F1 returns to the barcode box with its text selected so the next scan overwrites it, and F12
    ''' prints the current code.
    ''' </summary>
    Private Sub FormBarcodeExpress_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            TextBoxBarcode.Focus()
            TextBoxBarcode.SelectAll()
        ElseIf e.KeyCode = Keys.F12 Then
            Me.ButtonPrn.PerformClick()
        End If
    End Sub

    Private Sub FormBarcodeExpress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxBarcode.Focus()
    End Sub
    Private Sub TextBoxBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxBarcode.KeyDown
        ' Enter only shows the product. When auto print is checked, Timer1 is armed to print after
        ' the configured seconds, for example a setting of 3 gives an interval of 3000 ms. Timer2
        ' drives the countdown label meanwhile.
        If e.KeyCode = Keys.Enter Then
            Findcode()
            If CheckBoxBarcodeExpTime.Checked Then
                Timer1.Interval = Convert.ToInt32(My.Settings.BarcodeExpAutoPrnTime * 1000)
                Timer1.Enabled = True
                Timer2.Enabled = True
            End If
        End If
    End Sub
    Dim pname As String = ""
    Dim pcode As String = ""
    Dim pprice As String = ""
    ''' <summary>
    ''' Fills the shared fields from the Products table. The text has single quotes doubled before
    ''' being placed in the SQL literal. When no name is found, pcode stays empty and the label
    ''' keeps its old text, which makes ButtonPrn_Click report that there is nothing to print.
    ''' </summary>
    Private Sub Findcode()
        pcode = ""
        pname = ""
        Dim code As String = TextBoxBarcode.Text.Replace("'", "''")
        pname = SQL_quiry1("SELECT top 1 [ProductName]  FROM [Products] where BarCode='" & code & "' or UserCode='" & code & "'", True, False)
        If pname.Length > 0 Then
            pcode = SQL_quiry1("SELECT top 1  [BarCode]  FROM [Products] where BarCode='" & code & "' or UserCode='" & code & "'", True, False)
            ' The price is formatted by FormatNumber_SaleDiamelBits here, before it is stored for
            ' display and printing.
            pprice = FormatNumber_SaleDiamelBits((SQL_quiry1("SELECT top 1  [UnitPrice]  FROM [Products] where BarCode='" & code & "' or UserCode='" & code & "'", True, False)))
            LabelInfo.Text = pname & vbCrLf & pcode & vbCrLf & pprice
        End If
    End Sub
    Private Sub ButtonPrn_Click(sender As Object, e As EventArgs) Handles ButtonPrn.Click

        ' The lookup is repeated so the label always reflects the current box text, not a code
        ' scanned earlier.
        Findcode()
        If pcode.Length > 0 AndAlso My.Settings.BarcodeExpressTypePro Then
            ' In Pro mode the label data goes as a five-element string array to the TSC library's
            ' printBarCode, and none of the ESC/POS building below runs.
            Dim strp() As String = New String() {pname, pcode, FormatNumber_SaleDiamelBits(pprice), 1, "0"}
            WindowsFormsPrint.TSCLIB_DLL.printBarCode(strp, Nothing)
        Else
            If pcode.Length > 0 Then
                Dim pname_out = pname
                ' The name is cut to BarcodeExpH0Words characters, for example a 14 character name
                ' with a setting of 10 prints only its first 10. Text in TextBox1 is then added as
                ' an extra line above it.
                If pname.Length > My.Settings.BarcodeExpH0Words Then
                    pname_out = pname.Substring(0, My.Settings.BarcodeExpH0Words)
                End If
                If TextBox1.TextLength > 0 Then
                    pname_out = TextBox1.Text & vbCrLf & pname_out
                End If

                Dim strvalue As String = ""
                strvalue = Chr(27) & "@" 'Set printer to default parameters

                strvalue = strvalue & Chr(27) & "E" & Chr(1) 'Bold printing - ON
                strvalue = strvalue & Chr(27) & "a" & Chr(1) 'Center printing
                ' NewFontSize wraps the name in the size chosen in NumericUpDownH0, and
                ' NewFontSize(0) restores the normal size so the following commands are not
                ' enlarged.
                strvalue = strvalue & ClassPrintTicket.NewFontSize(NumericUpDownH0.Value) & pname_out & ClassPrintTicket.NewFontSize(0)
                strvalue = strvalue & Chr(27) & "E" & Chr(0) 'Bold printing - OFF

                strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line
                strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
                strvalue = strvalue & Chr(27) & "a" & Chr(1) 'Center printing
                strvalue = strvalue & ClassPrintTicket.NewFontSize(NumericUpDownH2.Value) & pprice & " Euros" & ClassPrintTicket.NewFontSize(0)
                strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line

                ' A height of zero skips the barcode and its human-readable code, leaving only the
                ' name and price.
                If NumericUpDownH.Value > 0 Then
                    If My.Settings.BarcodeExpressCode128 Then
                        ' GS h sets the barcode height from NumericUpDownH. GS k 73 is CODE128
                        ' with an explicit length byte, which counts the two "{B" bytes that
                        ' select code set B. For example, code "12345" sends a length of 7.
                        strvalue = strvalue & ChrW(29) & "h" & Chr(NumericUpDownH.Value) & ChrW(29) & "k" & ChrW(73) & Chr(pcode.Length + 2) & "{B" & pcode 'Print barcode CODE128
                    Else
                        ' GS k 4 is the CODE39 form that ends its data with a NUL byte instead of
                        ' taking a length.
                        strvalue = strvalue & ChrW(29) & "h" & Chr(NumericUpDownH.Value) & ChrW(29) & "k" & ChrW(4) & pcode & Chr(0) 'Print barcode CODE39
                    End If

                    strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
                    strvalue = strvalue & Chr(27) & "a" & Chr(1) 'Center printing
                    strvalue = strvalue & pcode
                    strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line
                Else
                    strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
                    strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line
                End If
                ' GS V A with 1 feeds the paper and then cuts it, ending the label.
                strvalue = strvalue & Chr(29) & "VA" & Chr(1) 'Cutting paper

                Dim sPrint As String = strvalue
                Try
                    If My.Settings.DirectPrint_Port.IndexOf("\\") <> -1 Then '判断是不是共享打印机
                        My.Computer.FileSystem.WriteAllText(AppTempPath & "\prnfile.txt", sPrint, False, System.Text.Encoding.GetEncoding("GB2312")) '写入临时文件
                        Dim rint As String = "print /D:" & My.Settings.PrinterForNetwork & " " & AppTempPath & "\prnfile.txt" '共享打印机打印
                        Dim retValue As String
                        retValue = Shell(rint, vbHide) '执行批处理
                        Return
                    ElseIf My.Settings.DirectPrint_Port.Split("."c).Length > 2 Then 'IP打印机
                        DORVOLIO.Class_ESC_POS.SocketPrn(sPrint, My.Settings.DirectPrint_Port, 9100)
                        Return
                    End If
                Catch ex As Exception

                End Try
                Try
                    Dim lhFile As Microsoft.Win32.SafeHandles.SafeFileHandle = Nothing
                    Try
                        If My.Settings.DirectPrint_Port <> "" Then
                            Dim PortPrn As String = My.Settings.DirectPrint_Port '端口
                            Try '通过USB获得打印机端口
                                ' For a USB device path, the port string is replaced by what
                                ' ReadPrnGUIDKey returns before it is opened.
                                If PortPrn.ToUpper.IndexOf("USB\VID") <> -1 Then '如果是USB口
                                    PortPrn = DORVOLIO.Class_ESC_POS.ReadPrnGUIDKey(PortPrn) '获得打印机
                                End If
                                ' &HC0000000 requests read and write access and 3 opens an
                                ' existing device only. Any failure, and an empty port setting,
                                ' fall back to LPT1.
                                lhFile = DORVOLIO.Class_ESC_POS.CreateFileW(PortPrn, &HC0000000UI, 0, 0, &H3, CInt(IntPtr.Zero), 0)
                            Catch exUSB As Exception
                                lhFile = DORVOLIO.Class_ESC_POS.CreateFileW("LPT1", &HC0000000UI, 0, 0, &H3, CInt(IntPtr.Zero), 0)
                            End Try
                        Else
                            lhFile = DORVOLIO.Class_ESC_POS.CreateFileW("LPT1", &HC0000000UI, 0, 0, &H3, CInt(IntPtr.Zero), 0)
                        End If
                    Catch ex As Exception
                        lhFile = DORVOLIO.Class_ESC_POS.CreateFileW("LPT1", &HC0000000UI, 0, 0, &H3, CInt(IntPtr.Zero), 0)
                    End Try

                    ' An invalid handle means the port could not be opened, so a message is shown
                    ' and nothing is written.
                    If (lhFile.IsInvalid) Then
                        MsgBoxDS("打开端口异常", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                    Else
                        Dim fs As New System.IO.FileStream(lhFile, System.IO.FileAccess.ReadWrite)

                        Dim sr As New System.IO.StreamReader(fs)
                        ' The writer uses the system ANSI encoding so the ESC/POS control bytes go
                        ' out as single bytes. Closing the writer flushes the label to the port.
                        Dim sw As New System.IO.StreamWriter(fs, System.Text.Encoding.Default) 'set default encoding, otherwise it is unicode

                        sw.Write(sPrint)
                        sw.Close()

                        fs.Close()
                    End If
                Catch ex As Exception
                    MsgBoxDS("没有连接打印机！", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                End Try
            Else
                MsgBox("无数据可打印")
            End If
        End If
    End Sub
    Dim Timeout As Integer = 5
    ''' <summary>
    ''' Fires once after the auto print delay. Both timers stop, and the countdown is reset to the
    ''' configured seconds for the next run. Focus returns to the barcode box with its text selected
    ''' before printing, so the next scan replaces the code.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer2.Enabled = False
        Timer1.Enabled = False
        Timeout = My.Settings.BarcodeExpAutoPrnTime
        Label3.Text = "打印完成"

        TextBoxBarcode.Focus()
        TextBoxBarcode.SelectAll()
        ButtonPrn.PerformClick()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Each tick lowers the countdown shown in Label3. It starts at 5 until Timer1 has fired
        ' once and reset it to the setting.
        Timeout -= 1
        Label3.Text = Timeout
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub
    ''' <summary>
    ''' A test print wired to Button1. It builds a sample ticket that prints the barcode box text as
    ''' CODE39, ITF, CODE39 wrapped in asterisks and CODE128, using the same command forms as the
    ''' label. It always sends through the shared printer path, whatever DirectPrint_Port holds.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim strvalue As String = ""
        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters

        strvalue = strvalue & Chr(27) & "E" & Chr(1) 'Bold printing - ON
        strvalue = strvalue & "FOO CORP Ltd.我们是哪里"
        strvalue = strvalue & Chr(27) & "E" & Chr(0) 'Bold printing - OFF

        strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line
        strvalue = strvalue & "Receipt for whatever"
        strvalue = strvalue & Chr(27) & "d" & Chr(4) 'Feeding 4 blank lines
        strvalue = strvalue & Chr(27) & "a" & Chr(1) 'Center printing
        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & "CODE39"
        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & ChrW(29) & "k" & Chr(4) & TextBoxBarcode.Text & Chr(0) 'Print barcode CODE39
        strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line

        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & "ITF"
        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & ChrW(29) & "k" & Chr(5) & TextBoxBarcode.Text & Chr(0) 'Print barcode ITF
        strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line

        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & "CODE39"
        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        ' These asterisks are the CODE39 start and stop characters, added by hand around the box
        ' text.
        strvalue = strvalue & ChrW(29) & "k" & Chr(4) & "*" & TextBoxBarcode.Text & "*" & Chr(0) 'Print barcode CODE39 + check character
        strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line

        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & "CODE128"
        strvalue = strvalue & Chr(27) & "@" 'Set printer to default parameters
        strvalue = strvalue & ChrW(29) & "k" & ChrW(73) & Chr(TextBoxBarcode.Text.Length + 2) & "{B" & TextBoxBarcode.Text 'Print barcode CODE128
        strvalue = strvalue & Chr(27) & "d" & Chr(1) 'Feeding 1 blank line

        strvalue = strvalue & "FOO CORP Ltd."
        strvalue = strvalue & "Receipt for whatever"
        strvalue = strvalue & "Google 的免费翻译服务可提供简体中文和另外100 多种语言之间的互译功能，可让您即时翻译字词、短语和网页内容。"
        strvalue = strvalue & Chr(27) & "d" & Chr(2) 'Feeding 2 blank lines
        ' The cut comes before the last text, so that text is sent after the paper has been cut.
        strvalue = strvalue & Chr(29) & "VA" & Chr(1) 'Cutting paper
        strvalue = strvalue & "ceshiisalhdjkashdkjashdkjashd"

        Dim sPrint As String = strvalue

        Try
            My.Computer.FileSystem.WriteAllText(AppTempPath & "\prnfile.txt", sPrint, False, System.Text.Encoding.GetEncoding("GB2312")) '写入临时文件
            Dim rint As String = "print /D:" & My.Settings.PrinterForNetwork & " " & AppTempPath & "\prnfile.txt" '共享打印机打印
            Dim retValue As String
            retValue = Shell(rint, vbHide) '执行批处理
        Catch ex As Exception
            MsgBox("网络打印错误")
        End Try
    End Sub

    Private Sub 默认格式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 默认格式ToolStripMenuItem.Click

    End Sub
End Class
End Namespace
