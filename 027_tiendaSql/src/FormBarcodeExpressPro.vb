' Looks up a product by a scanned barcode or user code, builds an ESC/POS label from that
' product's name code, two prices and an optional barcode, and sends it to the printer named by
' the DirectPrint_Port setting. Label settings live in two shared dictionaries: numbers edited
' through generated NumericUpDown controls and text through generated TextBoxes, both linked to
' their entries by control name. Saving copies control values back into the dictionaries and
' enables the test print. Pressing Enter in the barcode box runs the lookup and, when auto-print
' is checked, starts Timer1 to print once while Timer2 counts down on screen.
Imports DORVOLIO.Helpers
Imports DORVOLIO.Services
Imports FreeSql
Imports Microsoft.Extensions.DependencyInjection


Namespace tienda_Sql
Public Class FormBarcodeExpressPro
    Dim pname As String = ""
    Dim pcode As String = ""
    Dim pprice As String = ""
    Dim pprice2 As String = ""
    Dim Timeout As Integer = 5
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()
    Protected _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
    ''' <summary>
    ''' Key lists are captured once, at form creation; save and reset find controls by these keys,
    ''' so they rely on the dictionaries keeping the same keys, including after a reset to defaults.
    ''' </summary>
    Private Cfgkeys = _公共.appSetting.BarcodeExCfg.Select(Function(a) a.Key).ToList()
    Private CfgkeysII = _公共.appSetting.BarcodeExCfgII.Select(Function(a) a.Key).ToList()
    ''' <summary>
    ''' Holds the last lookup result; it can be Nothing after a failed lookup, so printing reads it
    ''' only once pcode is non-empty.
    ''' </summary>
    Dim one As New DORVOLIO.Models.Dto.ProductsBase
    Private Sub FormBarcodeExpressPro_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        TextBoxBarcode.Focus()
    End Sub

    Private Sub FormBarcodeExpressPro_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Selecting the text lets the next scan replace the old code instead of appending to
            ' it.
            TextBoxBarcode.Focus()
            TextBoxBarcode.SelectAll()
        End If
        If e.KeyCode = Keys.F12 Then
            ButtonPrn.PerformClick()

        End If
    End Sub

    Private Sub FormBarcodeExpressPro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxBarcode.Focus()
        ' Test printing stays off until settings are saved once.
        ButtonTest.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds one label plus input per setting, twenty rows per column; the counter i carries from
    ''' the numeric loop into the text loop, so text settings continue below the numeric ones.
    ''' </summary>
    Private Sub 初始化()
        Dim i As Integer = 1
        Dim i2 As Integer = 0
        Dim scaleX = dpirate
        Dim scaleY = dpirate

        Dim Lw As Integer = 50 * scaleX
        ' With dpirate 1, Lw is 50 and Lh is 25, so row 1 sits at Top 25 and row 20 at Top 500
        ' before i wraps to 1 and labels shift right by Lw.
        Dim Lh As Integer = 50 / 2 * scaleY
        TabControl1.SuspendLayout()
        For Each a In _公共.appSetting.BarcodeExCfg
            Dim l As New Label With {.Name = "label_" & a.Key, .Top = Lh * i, .Left = Lh + i2 * Lw, .Text = a.Key, .AutoSize = True}
            Me.TabPage2.Controls.Add(l)
            ' Maximum is 500, so a stored value above 500 makes assigning Value throw.
            Dim nup As New NumericUpDown With {.Name = "NumericUpDown" & a.Key, .Top = Lh * i, .Left = Lh + 2 * Lw, .AutoSize = True, .Maximum = 500, .Value = a.Value}
            i += 1
            Me.TabPage2.Controls.Add(nup)
            If i > 20 Then
                i = 1
                i2 += 1
            End If
        Next
        For Each a In _公共.appSetting.BarcodeExCfgII
            Dim l As New Label With {.Name = "label_" & a.Key, .Top = Lh * i, .Left = Lh + i2 * Lw, .Text = a.Key, .AutoSize = True}
            Me.TabPage2.Controls.Add(l)
            Dim tbx As New TextBox With {.Name = "TextBox" & a.Key, .Top = Lh * i, .Left = Lh + 2 * Lw, .Width = 200 * scaleX, .Text = a.Value, .AutoSize = True}
            i += 1
            Me.TabPage2.Controls.Add(tbx)
            If i > 20 Then
                i = 1
                i2 += 1
            End If
        Next
        TabControl1.ResumeLayout()

    End Sub

    Private Sub Button保存_Click(sender As Object, e As EventArgs) Handles Button保存.Click
        For Each key In Cfgkeys
            ' Control lookup is by the generated name; if 初始化 has not run yet, no such control
            ' exists.
            Dim snup As NumericUpDown = TabPage2.Controls("NumericUpDown" & key)
            _公共.appSetting.BarcodeExCfg(key) = Convert.ToInt32(snup.Value)

        Next
        For Each key In CfgkeysII
            Dim sTbx As TextBox = TabPage2.Controls("TextBox" & key)
            _公共.appSetting.BarcodeExCfgII(key) = sTbx.Text
        Next
        _公共.appSetting.SaveAI("Button保存_Click")
        ButtonTest.Enabled = True
    End Sub
    '扫描条码
    Private Sub TextBoxBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxBarcode.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Findcode()
            If CheckBoxBarcodeExpTime.Checked = True Then
                ' The setting is in seconds; a value of 3 gives a 3000 ms one-shot delay before
                ' Timer1 prints.
                Timer1.Interval = My.Settings.BarcodeExpAutoPrnTime * 1000
                Timer1.Enabled = True
                Timer2.Enabled = True
            End If
        End If


    End Sub
    'Find商品
    Private Sub Findcode()
        ' Clearing these first means a failed lookup leaves pcode empty, which the print handler
        ' treats as nothing to print; LabelInfo keeps its previous text.
        pcode = ""
        pprice = ""
        pname = ""

        ' Matches either the barcode or the user code against the typed text and takes one row, or
        ' Nothing if none matches.
        one = _state.fsql.Select(Of DORVOLIO.Models.Dto.ProductsBase).Where(Function(a) a.BarCode = TextBoxBarcode.Text OrElse a.UserCode = TextBoxBarcode.Text).ToOne
        If one IsNot Nothing Then

            pcode = one.BarCode
            pprice = FormatNumber_SaleDiamelBits(one.UnitPrice)
            pprice2 = FormatNumber_SaleDiamelBits(one.UnitPrice2)
            pname = one.ProductName
            LabelInfo.Text = pname & vbCrLf & pcode & vbCrLf & FormatNumber_SaleDiamelBits(pprice) & vbCrLf & FormatNumber_SaleDiamelBits(pprice2)
        End If

    End Sub
    '打印
    Private Sub ButtonPrn_Click(sender As Object, e As EventArgs) Handles ButtonPrn.Click, ButtonTest.Click
        ' Shared by the print and test buttons, so it looks up the current textbox text again
        ' rather than reusing an earlier result.
        Findcode()
        ButtonTest.Enabled = False
        If pcode.Length > 0 Then
            Dim strH0 As String = If(one.UserCode, "")
            ' Header is cut to BarcodeExpH0Words characters; with a limit of 8, "ABCDEFGHIJ"
            ' becomes "ABCDEFGH". TextBox1 text is then put on its own line above it.
            If strH0.Length > My.Settings.BarcodeExpH0Words Then
                strH0 = strH0.Substring(0, My.Settings.BarcodeExpH0Words)
            End If
            If TextBox1.TextLength > 0 Then
                strH0 = TextBox1.Text & vbCrLf & strH0
            End If
            ' Values are read by position, so the order of dictionary entries decides which
            ' setting drives each line: entries 0 to 2 set text sizes, entry 3 barcode height.
            Dim Pcolor = _公共.appSetting.BarcodeExCfg.Values
            Dim Pcolorstr = _公共.appSetting.BarcodeExCfgII.Values
            '条码标题
            Dim cmd As String
            ' GS ! sets character size; each text line opens with a size byte from Pcolor and
            ' closes with size 0. ESC @ resets the printer, ESC E toggles bold, ESC a 1 centres
            ' and ESC d 1 feeds one line.
            Dim HCE As String = Chr(29) & Chr(33)
            cmd = vbEsc & Chr(64)
            cmd = cmd & vbEsc & Chr(69) & Chr(1)
            cmd = cmd & vbEsc & Chr(97) & Chr(1)
            cmd = cmd & $"{HCE}{Chr(Pcolor(0))} {Pcolorstr(2)}{strH0}{HCE}{Chr(0)}"
            cmd = cmd & vbEsc & Chr(69) & Chr(0)
            cmd = cmd & vbEsc & Chr(100) & Chr(1)
            cmd = cmd & vbEsc & Chr(64)
            cmd = cmd & vbEsc & Chr(97) & Chr(1)
            ' Second line prints UnitPrice2 between prefix and suffix texts 0 and 1, led by text
            ' 3; the next line does the same for UnitPrice with text 4.
            cmd = cmd & $"{HCE}{Chr(Pcolor(1))}{Pcolorstr(3)} {Pcolorstr(0)} {FormatNumber_SaleDiamelBits(one.UnitPrice2)} {Pcolorstr(1)}{HCE}{Chr(0)}"
            cmd = cmd & vbEsc & Chr(100) & Chr(1)
            cmd = cmd & vbEsc & Chr(64)
            cmd = cmd & vbEsc & Chr(97) & Chr(1)
            cmd = cmd & $"{HCE}{Chr(Pcolor(2))}{Pcolorstr(4)} {Pcolorstr(0)} {FormatNumber_SaleDiamelBits(one.UnitPrice)} {Pcolorstr(1)}{HCE}{Chr(0)}"
            cmd = cmd & vbEsc & Chr(100) & Chr(1)
            '条码
            If Pcolor(3) > 0 Then
                If My.Settings.BarcodeExpressCode128 = True Then
                    ' GS k 73 is CODE128 with a length byte; the "{B" code-set prefix adds 2, so
                    ' "123456" sends length 8.
                    cmd = cmd & $"{Chr(29)}h{Chr(Pcolor(3))}{Chr(29)}k{Chr(73)}{Chr(pcode.Length + 2)}{"{"}B{pcode}"
                Else
                    ' GS k 4 is CODE39 in the NUL-terminated form, hence the trailing Chr(0).
                    cmd = cmd & $"{Chr(29)}h{Chr(Pcolor(3))}{Chr(29)}k{Chr(4)}{pcode}{Chr(0)}"
                End If
                cmd = cmd & vbEsc & Chr(64)
                cmd = cmd & vbEsc & Chr(97) & Chr(1)
                cmd = cmd & pcode
                cmd = cmd & vbEsc & Chr(100) & Chr(1)
            Else
                cmd = cmd & vbEsc & Chr(64)
                cmd = cmd & vbEsc & Chr(100) & Chr(1)
            End If
            ' GS V ends the job with a paper feed and cut.
            cmd = cmd & Chr(29) & Chr(86) & Chr(65) & Chr(1)
            Dim str As String = cmd
            Try
                ' A port containing two backslashes is treated as a shared printer: the job is
                ' written as GB2312 to a temp file and passed to the Windows print command, using
                ' PrinterForNetwork as the target.
                If My.Settings.DirectPrint_Port.IndexOf("\\") <> -1 Then
                    My.Computer.FileSystem.WriteAllText(AppTempPath & "\prnfile.txt", str, False, System.Text.Encoding.GetEncoding("GB2312"))
                    Dim printstr As String = "print /D:""" & My.Settings.PrinterForNetwork & """ """ & AppTempPath & "\prnfile.txt"""
                    Dim result As String = Shell(printstr, AppWinStyle.Hide)
                    Exit Sub
                End If
                If My.Settings.DirectPrint_Port.Split(".").Length > 2 Then
                    '类似192.168.0.123这样的ip地址
                    DORVOLIO.Class_ESC_POS.SocketPrn(str, My.Settings.DirectPrint_Port, 9100)
                    Exit Sub
                End If
            Catch ex As Exception

            End Try


            Try
                Dim filehandle As Microsoft.Win32.SafeHandles.SafeFileHandle = Nothing
                Try
                    If My.Settings.DirectPrint_Port.Length Then
                        Dim tPort = My.Settings.DirectPrint_Port
                        Try
                            ' USB device IDs are turned into an openable path first; any failure
                            ' there, or an empty port setting, falls back to LPT1.
                            If tPort.ToUpper().IndexOf("USB\VID") <> -1 Then tPort = DORVOLIO.Class_ESC_POS.ReadPrnGUIDKey(tPort)
                            filehandle = DORVOLIO.Class_ESC_POS.CreateFileW(tPort, DORVOLIO.Class_ESC_POS.GENERIC_WRITE Or DORVOLIO.Class_ESC_POS.GENERIC_READ, 0, IntPtr.Zero, DORVOLIO.Class_ESC_POS.OPEN_EXISTING, 0, IntPtr.Zero)
                        Catch ex As Exception
                            filehandle = DORVOLIO.Class_ESC_POS.CreateFileW("LPT1", DORVOLIO.Class_ESC_POS.GENERIC_WRITE Or DORVOLIO.Class_ESC_POS.GENERIC_READ, 0, IntPtr.Zero, DORVOLIO.Class_ESC_POS.OPEN_EXISTING, 0, IntPtr.Zero)
                        End Try

                    Else
                        filehandle = DORVOLIO.Class_ESC_POS.CreateFileW("LPT1", DORVOLIO.Class_ESC_POS.GENERIC_WRITE Or DORVOLIO.Class_ESC_POS.GENERIC_READ, 0, IntPtr.Zero, DORVOLIO.Class_ESC_POS.OPEN_EXISTING, 0, IntPtr.Zero)
                    End If
                Catch ex As Exception
                    filehandle = DORVOLIO.Class_ESC_POS.CreateFileW("LPT1", DORVOLIO.Class_ESC_POS.GENERIC_WRITE Or DORVOLIO.Class_ESC_POS.GENERIC_READ, 0, IntPtr.Zero, DORVOLIO.Class_ESC_POS.OPEN_EXISTING, 0, IntPtr.Zero)


                End Try

                ' An invalid handle means the port could not be opened; the job is dropped after
                ' the message.
                If filehandle.IsInvalid Then
                    MsgBoxDS("打开端口异常", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                    Exit Sub
                End If
                Dim pUsbinStream As New IO.FileStream(filehandle, IO.FileAccess.ReadWrite)
                Dim Usbinread As New IO.StreamReader(pUsbinStream)
                ' Writing uses the system default encoding, unlike the GB2312 file used for shared
                ' printers.
                Dim Usboutwrite As New IO.StreamWriter(pUsbinStream, System.Text.Encoding.Default)
                Usboutwrite.Write(str)
                Usboutwrite.Close()
                pUsbinStream.Close()
            Catch ex As Exception
                MsgBoxDS("没有连接打印机！", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
            End Try
        Else
            MsgBox("无数据可打印")
        End If
    End Sub
    '自动打印
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Both timers stop here, so each Enter produces at most one automatic print; the countdown
        ' is reset for the next run.
        Timer2.Enabled = False
        Timer1.Enabled = False
        Timeout = My.Settings.BarcodeExpAutoPrnTime

        Label3.Text = "打印完成"
        TextBoxBarcode.Focus()
        TextBoxBarcode.SelectAll()
        ButtonPrn.PerformClick()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timeout starts at 5 on the first run and at BarcodeExpAutoPrnTime after each automatic
        ' print.
        Timeout -= 1
        Label3.Text = Timeout
    End Sub

    Private Sub Button复位_Click(sender As Object, e As EventArgs) Handles Button复位.Click
        If MsgBoxSimple("是否复位?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Defaults apply to the controls at once but are written to storage only by the save
            ' button.
            _公共.appSetting.BarcodeExCfg = AppSetting.BarcodeExCfgDefault
            _公共.appSetting.BarcodeExCfgII = AppSetting.BarcodeExCfgIIDefault
            For Each key In Cfgkeys
                Dim snup As NumericUpDown = TabPage2.Controls("NumericUpDown" & key)
                snup.Value = _公共.appSetting.BarcodeExCfg(key)

            Next
            For Each key In CfgkeysII
                Dim sTbx As TextBox = TabPage2.Controls("TextBox" & key)
                sTbx.Text = _公共.appSetting.BarcodeExCfgII(key)
            Next
        End If
    End Sub
    Private Sub FormBarcodeExpressPro_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Controls are built one second after showing, and Invoke is needed because they must be
        ' created on the UI thread, not the pool thread running the delay.
        Task.Run(Async Function()
                     Await Task.Delay(TimeSpan.FromSeconds(1))
                     Me.Invoke(Sub()
                                   初始化()
                               End Sub)
                 End Function)

    End Sub
End Class
End Namespace
