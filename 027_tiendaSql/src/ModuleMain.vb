' Holds module-wide configuration fields and helpers for the point-of-sale app: a serial-port
' barcode reader loop, dialog and toast helpers, a supplier-order fetch into a grid, a background
' category-photo upload, product photo lookup and saving of the configuration form.
' Save_config_roman writes each setting to the database through MsSQL.SetSettings and, for most of
' them, then copies the value into the matching Friend field, so code that reads those fields sees
' the new value without a reload. ShowToast, ShowToastError, ShowToastLong and ShowToastNeverHide
' send an OptionToast on the "总线消息" token instead of showing anything themselves.
' ShowToastInvoke(OptionToast) takes that same message type and unpacks it. The barcode loop
' publishes each scanned line through barcodeFromSerialPort and stops on stop_readfromserialport.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading
Imports DORVOLIO.Enums.调试级别
Imports DORVOLIO.vb
Imports GalaSoft.MvvmLight.Messaging
Imports My.Resources
Imports Rookie.Component
Imports DORVOLIO.win
Imports DORVOLIO.Enums
Imports tienda_Sql.ModuleMain
Imports System.Threading.Tasks
Imports Microsoft.Extensions.Logging
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.Services
Imports DORVOLIO.sync
Imports DORVOLIO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports DORVOLIO.win.Util
Imports DORVOLIO.uc.nf.uc_input

Namespace tienda_Sql
Partial Module ModuleMain

    ''' <summary>
    ''' Multiplier for dialog heights in MsgBoxDS; the initial value 1 leaves heights as given.
    ''' </summary>
    Friend dpirate As Double = 1
    ''' <summary>
    ''' Base folder that "\wav\..." and "\Bakup\Photo\..." are appended to, so it is expected to
    ''' have no trailing backslash.
    ''' </summary>
    Friend AppPath As String
    Friend OrderUsePayModeBank As Boolean
    ''' <summary>
    ''' These flags mirror the PL* settings, and Save_config_roman refreshes them after writing each
    ''' one to the database.
    ''' </summary>
    Friend PublicPLDto As Boolean
    Friend PublicPLstockbajo As Boolean
    Friend PublicPLfamily As Boolean
    Friend PublicPLstatus As Boolean
    Friend PublicPLsupply As Boolean
    Friend OrderValeUseTicketFoot As Boolean
    Friend OrderUseMultiPay As Boolean
    Friend BaleVolume As Decimal
    Friend Sys_Default_TaxName As String
    Friend notify_reportEmail As String
    Friend notify_dayreport As Boolean
    Friend notify_mounthreport As Boolean
    Friend notify_dto As Boolean
    Friend notify_delOrder As Boolean
    Friend notify_delOrder2 As Boolean
    Friend notify_syserror As Boolean
    Friend EmployEditVIPID As Boolean
    Friend StrictMode As Boolean
    ''' <summary>
    ''' Discount level values are kept as the raw text typed in the config form; nothing here parses
    ''' them as numbers.
    ''' </summary>
    Friend OrdersDtoLevelA0 As String
    Friend OrdersDtoLevelA01 As String
    Friend OrdersDtoLevelA1 As String
    Friend OrdersDtoLevelA11 As String
    Friend OrdersDtoLevelA2 As String
    Friend OrdersDtoLevelA21 As String
    Friend OrdersDtoLevelA3 As String
    Friend OrdersDtoLevelA31 As String
    ''' <summary>
    ''' Holds the last line read from the barcode reader; each scan overwrites it, so a consumer
    ''' must read it before the next scan arrives.
    ''' </summary>
    Friend barcodeFromSerialPort As String
    ''' <summary>
    ''' StartBarcodeFromSerialPort calls Abort on this thread when it stops, so it is expected to be
    ''' the thread running that loop.
    ''' </summary>
    Friend barcodeLoop4 As Thread
    ''' <summary>
    ''' Checked only when a read times out, so a stop request takes effect within about one 500 ms
    ''' ReadTimeout.
    ''' </summary>
    Friend stop_readfromserialport As Boolean
    ''' <summary>
    ''' Opens the configured port and reads lines in a loop. Each received line triggers a sound, is
    ''' logged and is stored in barcodeFromSerialPort. The loop ends when ReadLine returns Nothing,
    ''' when the stop flag is seen after a timeout, or when any non-timeout exception reaches the
    ''' outer Catch.
    ''' </summary>
    Private Sub StartBarcodeFromSerialPort()

        Dim SerialPort1 As SerialPort = Nothing
        Try
            ' The port name comes from My.Settings.LectorSerialPort. The short ReadTimeout makes
            ' ReadLine give control back regularly so the stop flag can be polled.
            SerialPort1 = New SerialPort With {
                .PortName = My.Settings.LectorSerialPort,
                .BaudRate = 9600,
                .ReadTimeout = 500,
                .WriteTimeout = 500
            }

            SerialPort1.Open() ' 打开串口

            While True
                Try
                    SerialPort1.WriteTimeout = 10
                    Dim SerialPortInput As Object = SerialPort1.ReadLine ' 等待串口输入
                    If SerialPortInput Is Nothing Then
                        Log("Exit Do")
                        SerialPort1.Close()
                        Exit While
                    End If

                    ' Plays the wav file without blocking the read loop if it exists, otherwise
                    ' falls back to the system beep.
                    If IO.File.Exists(AppPath & "\wav\beep-06.wav") Then
                        My.Computer.Audio.Play(AppPath & "\wav\beep-06.wav", AudioPlayMode.Background)
                    Else
                        Beep()
                    End If

                    Log(SerialPortInput.ToString)
                    barcodeFromSerialPort = SerialPortInput.ToString
                Catch ex1 As TimeoutException
                    If stop_readfromserialport Then
                        SerialPort1.Close()
                        barcodeLoop4.Abort()
                        Exit While
                    End If
                End Try
            End While

        Catch ex As Exception
            ' Any other failure, such as the port being in use at Open, ends the reader.
            ' SerialPort1 is still Nothing here only if construction itself threw.
            If SerialPort1 IsNot Nothing Then SerialPort1.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Mod keeps the sign of N, so -3 Mod 2 is -1; testing &lt;&gt; 0 instead of = 1 makes negative
    ''' odd numbers count as odd too.
    ''' </summary>
    Friend Function IsOdd(N As Integer) As Boolean
        Return N Mod 2 <> 0
    End Function


    ''' <summary>
    ''' Shows the default FormCashtorAlert instance on top of other windows at the left screen edge,
    ''' then hands res to init once the form is visible.
    ''' </summary>
    Friend Sub ShowCashtorAlert(res)
        FormCashtorAlert.Show()
        FormCashtorAlert.TopMost = True
        FormCashtorAlert.Left = 0
        FormCashtorAlert.init(res)
    End Sub

    Friend Function CashtorDemo() As String
        Return #3/1/2022#
    End Function


    ''' <summary>
    ''' Only the exact culture name "es-ES" matches, so "es-MX" or the neutral "es" gives False.
    ''' MsgBoxDS chooses its language from My.Settings.Language instead, so the two checks can
    ''' disagree.
    ''' </summary>
    Friend Function IsES() As String
        Return Threading.Thread.CurrentThread.CurrentUICulture.Name = "es-ES"
    End Function

    ''' <summary>
    ''' Calls MsgBoxDS with the title "POS", height 232 and fixed Spanish and English button texts.
    ''' No English message is passed, so in "en" mode MsgBoxDS falls back to InfoChn; the empty
    ''' Spanish title falls back to "POS".
    ''' </summary>
    Friend Function MsgBoxDS2(InfoChn As String, Optional InfoES As String = "", Optional btn0 As String = "", Optional btn1_OK As String = "确定", Optional btn2_Cancel As String = "取消", Optional btn3 As String = "") As 对话框结果
        Return MsgBoxDS(InfoChn,
                        TitleChn:="POS",
                        InfoES:=InfoES,
                        TitleES:="",
                        height:=232,
                        btn0:=btn0,
                        btn1_OK:=btn1_OK,
                        btn2_Cancel:=btn2_Cancel,
                        btn3:=btn3,
                        btn2es:="Cancelar",
                        btn1es:="OK",
                        btn0es:="",
                        btn3es:="",
                        btn0en:="",
                        btn1en:="OK",
                        btn2en:="Cancel",
                        btn3en:=""
                        )
    End Function


    ''' <summary>
    ''' A missing form in the message becomes FormMainMenu before the toast is requested.
    ''' </summary>
    Friend Sub ShowToastInvoke(options As OptionToast)
        ShowToastInvoke(options.Message, If(options.form, FormMainMenu), options.alertType)
    End Sub

    ''' <summary>
    ''' Only constructing the Toast happens here; the instance is neither kept nor returned.
    ''' </summary>
    Friend Sub ShowToastInvoke(InfoChn As String, Optional form As Form = Nothing, Optional alertType As Rookie.Component.AlertType = Nothing, Optional duration As AlertDuration = Nothing)
        ' The main menu sets the id of its own thread; a toast asked from another thread is not built.
        If Tools.IsMainThread Then
            Dim MsgBoxDSwin = New Toast(InfoChn, alertType, form, duration)
        End If
    End Sub


    ''' <summary>
    ''' Sends an error-type, short-duration OptionToast on the "总线消息" token. Whatever is registered
    ''' for that token decides how it is shown.
    ''' </summary>
    Friend Sub ShowToastError(InfoChn As String, Optional form As Form = Nothing)
        Messenger.Default.Send(Of OptionToast)(New OptionToast(InfoChn, form, AlertType.Error, AlertDuration.Short), "总线消息")
    End Sub

    ''' <summary>
    ''' Same message shape as ShowToastError, but the caller chooses the alert type and duration.
    ''' </summary>
    Friend Sub ShowToast(InfoChn As String, Optional alertType As Rookie.Component.AlertType = Nothing, Optional form As Form = Nothing, Optional duration As AlertDuration = Nothing)
        Messenger.Default.Send(Of OptionToast)(New OptionToast(InfoChn, form, alertType, duration), "总线消息")
    End Sub
    ''' <summary>
    ''' Fixes the duration at AlertDuration.Long.
    ''' </summary>
    Friend Sub ShowToastLong(InfoChn As String, Optional alertType As Rookie.Component.AlertType = Nothing, Optional form As Form = Nothing)
        Messenger.Default.Send(Of OptionToast)(New OptionToast(InfoChn, form, alertType, AlertDuration.Long), "总线消息")
    End Sub

    ''' <summary>
    ''' Uses AlertDuration.LongerActionButton as the duration.
    ''' </summary>
    Friend Sub ShowToastNeverHide(InfoChn As String, Optional alertType As Rookie.Component.AlertType = Nothing, Optional form As Form = Nothing)
        Messenger.Default.Send(Of OptionToast)(New OptionToast(InfoChn, form, alertType, AlertDuration.LongerActionButton), "总线消息")
    End Sub

    ''' <summary>
    ''' Builds a DialogBakup, fills its texts according to My.Settings.Language, shows it modally
    ''' and maps the DialogResult to 对话框结果. A non-empty pworg turns on password mode: OK then
    ''' returns KEY6 on a match and KEY_FORCE_CLOSE on a mismatch. An exception anywhere returns
    ''' KEY0, the same value as Abort.
    ''' </summary>
    Friend Function MsgBoxDS(InfoChn As String, Optional TitleChn As String = "POS", Optional InfoES As String = "", Optional TitleES As String = "", Optional CheckBoxVisible As Boolean = False, Optional pworg As String = "", Optional savesettings As String = "", Optional InfoEN As String = "", Optional TitleEN As String = "", Optional height As Integer = 232, Optional btn0 As String = "", Optional btn1_OK As String = "确定", Optional btn2_Cancel As String = "取消", Optional btn3 As String = "", Optional btn0es As String = "", Optional btn1es As String = "OK", Optional btn2es As String = "Cancelar", Optional btn3es As String = "", Optional btn0en As String = "", Optional btn1en As String = "OK", Optional btn2en As String = "Cancel", Optional btn3en As String = "", Optional timerActivet As Boolean = False, Optional btn4 As String = "") As 对话框结果

        Dim MsgBoxDSwin As DialogBakup = Nothing
        Try
            MsgBoxDSwin = New DialogBakup
            ' Height is scaled by dpirate, e.g. 232 * 1.25 = 290 pixels.
            MsgBoxDSwin.Height = Convert.ToInt32(height * dpirate)
            ' In the "es-ES" and "en" branches, each localized text falls back to its Chinese
            ' argument when empty; for example, InfoES "" shows InfoChn. Any other language uses
            ' only the Chinese arguments.
            If My.Settings.Language = "es-ES" Then ''西语
                MsgBoxDSwin.Text = If(TitleES.Length = 0, TitleChn, TitleES)
                MsgBoxDSwin.TextBox1.Text = If(InfoES.Length = 0, InfoChn, InfoES)
                MsgBoxDSwin.OK_Button.Text = If(btn1es.Length = 0, btn1_OK, btn1es)
                MsgBoxDSwin.Cancel_Button.Text = If(btn2es.Length = 0, btn2_Cancel, btn2es)

                MsgBoxDSwin.Button2.Text = If(btn0es.Length = 0, btn0, btn0es)
                MsgBoxDSwin.Button3.Text = If(btn3es.Length = 0, btn3, btn3es)
            ElseIf My.Settings.Language = "en" Then
                MsgBoxDSwin.Text = If(TitleEN.Length = 0, TitleChn, TitleEN)
                MsgBoxDSwin.TextBox1.Text = If(InfoEN.Length = 0, InfoChn, InfoEN)
                MsgBoxDSwin.OK_Button.Text = If(btn1en.Length = 0, btn1_OK, btn1en)
                MsgBoxDSwin.Cancel_Button.Text = If(btn2en.Length = 0, btn2_Cancel, btn2en)
                MsgBoxDSwin.Button2.Text = If(btn0en.Length = 0, btn0, btn0en)
                MsgBoxDSwin.Button3.Text = If(btn3en.Length = 0, btn3, btn3en)
            Else
                MsgBoxDSwin.Text = TitleChn
                MsgBoxDSwin.TextBox1.Text = InfoChn
                MsgBoxDSwin.OK_Button.Text = btn1_OK
                MsgBoxDSwin.Cancel_Button.Text = btn2_Cancel
                MsgBoxDSwin.Button2.Text = btn0
                MsgBoxDSwin.Button3.Text = btn3
            End If

            ' Extra buttons appear only when their final, language-chosen text is non-empty.
            MsgBoxDSwin.Button2.Visible = MsgBoxDSwin.Button2.Text.Length > 0
            If MsgBoxDSwin.Button2.Visible Then MsgBoxDSwin.Button2.Focus()
            MsgBoxDSwin.Button3.Visible = MsgBoxDSwin.Button3.Text.Length > 0
            MsgBoxDSwin.Button4.Text = btn4
            MsgBoxDSwin.Button4.Visible = MsgBoxDSwin.Button4.Text.Length > 0
            ' When a third extra button is visible, OK and Cancel get number prefixes, so "OK"
            ' becomes "(1)OK".
            If MsgBoxDSwin.Button3.Visible Then
                MsgBoxDSwin.OK_Button.Text = "(1)" & MsgBoxDSwin.OK_Button.Text
                MsgBoxDSwin.Cancel_Button.Text = "(2)" & MsgBoxDSwin.Cancel_Button.Text
            End If

            MsgBoxDSwin.CheckBox1.Visible = CheckBoxVisible
            MsgBoxDSwin.CheckBox1.Checked = False
            ' The password box appears only when an expected password is supplied. CheckBox1 is
            ' reset, but its state is not part of the returned value.
            MsgBoxDSwin.MaskedTextBoxPW.Visible = pworg.Length > 0
            ' Focus goes to Button2 when it is visible, otherwise to OK.
            If MsgBoxDSwin.Button2.Visible Then MsgBoxDSwin.Button2.Focus() Else MsgBoxDSwin.OK_Button.Focus()

            ' The countdown timer runs only when timerActivet is True.
            MsgBoxDSwin.TimerCountDown.Enabled = timerActivet

            MsgBoxDSwin.ShowDialog()

            ' Abort maps to KEY0, Cancel to KEY2_CANCEL, Retry to KEY3 and Ignore to KEY4. Any
            ' other result, such as Yes, No or None, maps to KEY5.
            Select Case MsgBoxDSwin.DialogResult
                Case DialogResult.Abort
                    MsgBoxDSwin.Close()
                    Return DORVOLIO.Enums.对话框结果.KEY0
                Case DialogResult.OK
                    ' The typed password is read before Close so the comparison below uses the
                    ' box's final text.
                    Dim pw = MsgBoxDSwin.MaskedTextBoxPW.Text
                    MsgBoxDSwin.Close()
                    ' Worked cases: with pworg "1234", typing "1234" gives KEY6 and typing "12"
                    ' gives KEY_FORCE_CLOSE. With pworg "", the result is KEY1_OK whatever was
                    ' typed.
                    If pworg = pw And pworg.Length > 0 Then
                        Return DORVOLIO.Enums.对话框结果.KEY6
                    ElseIf pworg <> pw And pworg.Length > 0 Then
                        Return DORVOLIO.Enums.对话框结果.KEY_FORCE_CLOSE
                    Else
                        Return DORVOLIO.Enums.对话框结果.KEY1_OK
                    End If
                Case DialogResult.Cancel
                    MsgBoxDSwin.Close()
                    Return DORVOLIO.Enums.对话框结果.KEY2_CANCEL
                Case DialogResult.Retry
                    MsgBoxDSwin.Close()
                    Return DORVOLIO.Enums.对话框结果.KEY3

                Case DialogResult.Ignore
                    MsgBoxDSwin.Close()
                    Return DORVOLIO.Enums.对话框结果.KEY4
                Case Else
                    MsgBoxDSwin.Close()
                    Return DORVOLIO.Enums.对话框结果.KEY5
            End Select
        Catch ex As Exception
            Return DORVOLIO.Enums.对话框结果.KEY0
        Finally
            ' Runs on every path, including the Returns inside the Select, so the dialog is always
            ' disposed once it has been created.
            If MsgBoxDSwin IsNot Nothing Then MsgBoxDSwin.Dispose()
        End Try

    End Function

    Friend Sub GetNewMultiSupOrder(json As String, DataGridViewDB As DataGridView)
        ' The json argument is used as form-encoded body text, because "&MM_insert=chk" is
        ' appended to it before posting.
        Dim res = WebPost.POST(json & "&MM_insert=chk", "https://pos-orders.example/app/dpos/checkoid.php")
        ChkDB2(res, DataGridViewDB)
    End Sub
    ''' <summary>
    ''' Parses the reply and, when it has an ORDER key, converts that value back to text and
    ''' deserializes it as a DataTable. Json.NET builds the table from an array of objects, taking
    ''' columns from their properties, and the grid is bound to the result.
    ''' </summary>
    Private Sub ChkDB2(ByVal json As String, DataGridViewDB As DataGridView)
        Dim result = Newtonsoft.Json.JsonConvert.DeserializeObject(json)
        Dim jObj As JObject = CType(result, JObject)
        Dim orderJson As String
        If Not jObj Is Nothing AndAlso jObj.HasValues AndAlso jObj("ORDER") IsNot Nothing Then
            ' A reply with no ORDER key leaves the current rows in place. A top-level
            ' JSON array fails the CType above with InvalidCastException.
            orderJson = jObj("ORDER").ToString
            ' The new table replaces the grid's DataSource, so earlier rows disappear rather than
            ' being merged.
            Dim orderDataTable = JsonConvert.DeserializeObject(Of DataTable)(orderJson)
            DataGridViewDB.DataSource = orderDataTable
        End If
    End Sub

    Friend Sub 异步上传类别图片()
        Try
            ' IsBackground lets the process exit while an upload is still running.
            Dim th As New Thread(AddressOf 上传类别图片) With {
                .IsBackground = True
            }
            ' The Catch around this covers only thread creation and start; failures inside the
            ' upload are handled in 上传类别图片.
            th.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns at once when GetFtpInfo("") is "F". Otherwise it fetches the remote MD5 list once
    ''' and walks the top-level .jpg files in Bakup\Photo\CatalogPhoto, uploading each file as
    ''' sync/home/&lt;md5&gt;.jpg only when its hash is not already listed.
    ''' </summary>
    Friend Sub 上传类别图片()
        Try
            If GetFtpInfo("") = "F" Then Exit Sub
            Dim json = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/md5listhome.php", "")
            Try
                Dim filepath As String = ""
                For Each foundFile$ In My.Computer.FileSystem.GetFiles(AppPath & "\Bakup\Photo\CatalogPhoto\", FileIO.SearchOption.SearchTopLevelOnly, "*.jpg")
                    Try


                        filepath = foundFile.Replace(AppPath & "\Bakup\Photo\CatalogPhoto\", "")

                        Application.DoEvents()

                        Dim md5 = DORVOLIO.Tools.GetFileMd5Hash(foundFile)

                        Dim str1 As String
                        str1 = json
                        ' This is a plain substring search over the whole response, and file names
                        ' are never compared. Two local files with identical content therefore
                        ' share one remote name and are uploaded only once.
                        Dim index = str1.IndexOf(md5)
                        If index = -1 Then
                            ' A failed upload is retried once after 1 ms. A second failure falls
                            ' to the per-file Catch, and the loop continues with the next file.
                            Try
                                Upload("sync/home/" & md5 & ".jpg", foundFile, True)
                            Catch e As Exception
                                Thread.Sleep(1)
                                Upload("sync/home/" & md5 & ".jpg", foundFile, True)
                            End Try
                        End If
                    Catch ex As Exception
                        ' A per-file error is logged and reported through POSLogService; errors
                        ' raised while reporting are ignored, so one bad file does not stop the
                        ' others.
                        Log("err " & ex.Message)
                        Try
                            Application.DoEvents()
                            Dim posLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
                            posLogService.sale(0, $"--------------{PCNameAndUid()}[同步系统] 上传CatalogNormalPhoto图片 Error:" & "文件" & foundFile & " [信息] " & ex.Message, 9999)
                        Catch e As Exception
                        End Try


                        Application.DoEvents()
                    End Try
                Next
                ' The success message is shown after the loop even when some files failed; it is
                ' skipped only if listing the folder throws.
                MsgBox("成功上传CatalogPhoto资料", vbInformation, "提示")
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Returns the first path that exists, checking in this order: &lt;UserCode&gt;.jpg,
    ''' &lt;BarCode&gt;.jpg, &lt;SupplierID&gt;\&lt;UserCode&gt;.jpg,
    ''' &lt;SupplierID&gt;\&lt;BarCode&gt;.jpg. It returns "" when none exists. For example,
    ''' UserCode "A1" with SupplierID "7" checks base\A1.jpg before base\7\A1.jpg.
    ''' </summary>
    Friend Function IsExistPhoto(UserCode As String, Optional BarCode As String = Nothing, Optional SupplierID As String = "") As String
        Dim ho As String = UserCode

        Dim path = AppPath & "\Bakup\Photo\"
        ' A non-empty ProductsPicPath setting replaces the default folder, and a backslash is
        ' appended, so the setting should be stored without one.
        If My.Settings.ProductsPicPath.Length > 0 Then
            path = My.Settings.ProductsPicPath & "\"
        End If

        Dim SupplierPath = SupplierID & "\"
        Dim FILE_JPG_HO As String = path & ho & ".jpg"
        Dim FILE_JPG_BAR As String = path & BarCode & ".jpg"
        Dim FILE_JPG_HO2 As String = path & SupplierPath & ho & ".jpg"
        Dim FILE_JPG_BAR2 As String = path & SupplierPath & BarCode & ".jpg"
        Dim result = ""
        If (File.Exists(FILE_JPG_HO)) Then
            Return FILE_JPG_HO
        End If
        If Not String.IsNullOrEmpty(FILE_JPG_BAR) AndAlso File.Exists(FILE_JPG_BAR) Then

            Return FILE_JPG_BAR
        End If
        If (File.Exists(FILE_JPG_HO2)) Then

            Return FILE_JPG_HO2
        End If

        If Not String.IsNullOrEmpty(FILE_JPG_BAR) AndAlso File.Exists(FILE_JPG_BAR2) Then

            Return FILE_JPG_BAR2
        End If
        Task.Run(Sub()
                 End Sub)

        Return result
    End Function

    ''' <summary>
    ''' Reads the controls of the default FormConfig instance and writes each value to the database
    ''' with a description label; boolean values are stored as "True" or "False". For the settings
    ''' that have a module field, the field is refreshed too. OrderValeUseDateLimit, the invoice and
    ''' order number reset flags, OrderValeUseOtherTicket and OrderOnExpVISA are written without any
    ''' field being updated here.
    ''' </summary>
    Friend Sub Save_config_roman()

        MsSQL.SetSettings("OrderUsePayModeBank", Convert.ToString(FormConfig.CheckBoxOrderUsePayModeBank.Checked), "使用付款模式-银行")
        OrderUsePayModeBank = FormConfig.CheckBoxOrderUsePayModeBank.Checked

        MsSQL.SetSettings("OrderValeUseDateLimit", Convert.ToString(FormConfig.NumericUpDownOrderValeUseDateLimit.Value), "代金券使用期限")

        ' Here the field is set first and then saved, which writes the same value as the checkbox.
        OrderUseMultiPay = FormConfig.CheckBoxOrderUseMultiPay.Checked
        MsSQL.SetSettings("OrderUseMultiPay", Convert.ToString(OrderUseMultiPay), "启用[多项目收款]")

        MsSQL.SetSettings("PLDto", Convert.ToString(FormConfig.CheckBoxPLDto.Checked), "")
        MsSQL.SetSettings("PLstockbajo", Convert.ToString(FormConfig.CheckBoxPLstockbajo.Checked), "")
        MsSQL.SetSettings("PLfamily", Convert.ToString(FormConfig.CheckBoxPLfamily.Checked), "")
        MsSQL.SetSettings("PLsupply", Convert.ToString(FormConfig.CheckBoxPLsupply.Checked), "")
        MsSQL.SetSettings("PLstatus", Convert.ToString(FormConfig.CheckBoxPLstatus.Checked), "")
        PublicPLDto = FormConfig.CheckBoxPLDto.Checked
        PublicPLstockbajo = FormConfig.CheckBoxPLstockbajo.Checked
        PublicPLfamily = FormConfig.CheckBoxPLfamily.Checked
        PublicPLsupply = FormConfig.CheckBoxPLsupply.Checked
        PublicPLstatus = FormConfig.CheckBoxPLstatus.Checked

        MsSQL.SetSettings("OrderInvoiceNumberResetFromZero", Convert.ToString(FormConfig.CheckBoxOrderInvoiceNumberResetFromZero.Checked), "发票号每月清零")
        MsSQL.SetSettings("OrderInvoiceNumberResetFromZeroYear", Convert.ToString(FormConfig.CheckBoxOrderInvoiceNumberResetFromZeroYear.Checked), "发票每年清零")

        MsSQL.SetSettings("OrderNumberResetFromZero", Convert.ToString(FormConfig.CheckBoxOrderNumberResetFromZero.Checked), "流水号每天清零")

        MsSQL.SetSettings("OrderValeUseOtherTicket", Convert.ToString(FormConfig.CheckBoxValeUseOtherTicket.Checked), "Vale单使用另一张小票")
        MsSQL.SetSettings("OrderValeUseTicketFoot", Convert.ToString(FormConfig.CheckBoxOrderValeUseTicketFoot.Checked), "Vale单使普通票脚")
        OrderValeUseTicketFoot = FormConfig.CheckBoxOrderValeUseTicketFoot.Checked

        MsSQL.SetSettings("OrderOnExpVISA", Convert.ToString(FormConfig.CheckBoxOnExpVISA.Checked), "")
        MsSQL.SetSettings("BaleVolume", Convert.ToString(FormConfig.NumericUpDownBale.Value), "Bale容积")
        BaleVolume = FormConfig.NumericUpDownBale.Value


        MsSQL.SetSettings("notify_reportEmail", Convert.ToString(FormConfig.text_notify_dayreport.Text), "通知")
        MsSQL.SetSettings("notify_dayreport", Convert.ToString(FormConfig.Cb_notify_dayreport.Checked), "通知1")
        MsSQL.SetSettings("notify_mounthreport", Convert.ToString(FormConfig.Cb_notify_mounthreport.Checked), "通知2")
        MsSQL.SetSettings("notify_dto", Convert.ToString(FormConfig.Cb_notify_dto.Checked), "通知dto")
        MsSQL.SetSettings("notify_delOrder", Convert.ToString(FormConfig.Cb_notify_delOrder.Checked), "通知del")
        MsSQL.SetSettings("notify_delOrder2", Convert.ToString(FormConfig.Cb_notify_delOrder2.Checked), "通del2")
        MsSQL.SetSettings("notify_syserror", Convert.ToString(FormConfig.Cb_notify_syserror.Checked), "通知syserror")
        notify_reportEmail = FormConfig.text_notify_dayreport.Text
        notify_dayreport = FormConfig.Cb_notify_dayreport.Checked
        notify_mounthreport = FormConfig.Cb_notify_mounthreport.Checked
        notify_dto = FormConfig.Cb_notify_dto.Checked
        notify_delOrder = FormConfig.Cb_notify_delOrder.Checked
        notify_delOrder2 = FormConfig.Cb_notify_delOrder2.Checked
        notify_syserror = FormConfig.Cb_notify_syserror.Checked

        MsSQL.SetSettings("EmployEditVIPID", Convert.ToString(FormConfig.CheckBoxEmployEditVIPID.Checked), "无编辑权限销售员可以编辑VIP编号")
        EmployEditVIPID = FormConfig.CheckBoxEmployEditVIPID.Checked

        ' The tax name comes from My.Settings rather than a FormConfig control, and the
        ' Sys_Default_TaxName field is not changed here.
        MsSQL.SetSettings("Sys_Default_TaxName", My.Settings.Sys_Default_TaxName, "税名缩写")

        MsSQL.SetSettings("StrictMode", Convert.ToString(FormConfig.CheckBoxStrictMode.Checked), "数据严格模式")
        StrictMode = FormConfig.CheckBoxStrictMode.Checked

        ' The discount level texts are saved as typed; no format check happens before the database
        ' write or the field copy.
        MsSQL.SetSettings("OrdersDtoLevelA0", FormConfig.textboxOrdersDtoLevelA0.Text, "自动销售折扣-A0")
        MsSQL.SetSettings("OrdersDtoLevelA01", FormConfig.textboxOrdersDtoLevelA01.Text, "自动销售折扣-A01")
        MsSQL.SetSettings("OrdersDtoLevelA1", FormConfig.textboxOrdersDtoLevelA1.Text, "自动销售折扣-A1")
        MsSQL.SetSettings("OrdersDtoLevelA11", FormConfig.textboxOrdersDtoLevelA11.Text, "自动销售折扣-A11")
        MsSQL.SetSettings("OrdersDtoLevelA2", FormConfig.textboxOrdersDtoLevelA2.Text, "自动销售折扣-A2")
        MsSQL.SetSettings("OrdersDtoLevelA21", FormConfig.textboxOrdersDtoLevelA21.Text, "自动销售折扣-A21")
        MsSQL.SetSettings("OrdersDtoLevelA3", FormConfig.textboxOrdersDtoLevelA3.Text, "自动销售折扣-A3")
        MsSQL.SetSettings("OrdersDtoLevelA31", FormConfig.textboxOrdersDtoLevelA31.Text, "自动销售折扣-A31")


        OrdersDtoLevelA0 = FormConfig.textboxOrdersDtoLevelA0.Text
        OrdersDtoLevelA01 = FormConfig.textboxOrdersDtoLevelA01.Text
        OrdersDtoLevelA1 = FormConfig.textboxOrdersDtoLevelA1.Text
        OrdersDtoLevelA11 = FormConfig.textboxOrdersDtoLevelA11.Text
        OrdersDtoLevelA2 = FormConfig.textboxOrdersDtoLevelA2.Text
        OrdersDtoLevelA21 = FormConfig.textboxOrdersDtoLevelA21.Text
        OrdersDtoLevelA3 = FormConfig.textboxOrdersDtoLevelA3.Text
        OrdersDtoLevelA31 = FormConfig.textboxOrdersDtoLevelA31.Text

    End Sub
    ''' <summary>
    ''' Produces output only when the DebugDispSQL setting is on, in which case it shows FormOuput
    ''' and passes it the text. CRLF pairs become spaces so that a multi-line statement stays on one
    ''' output line.
    ''' </summary>
    Friend Sub Config_log(info As String, Optional write As Boolean = True, Optional level As Int32 = 0)
        If My.Settings.DebugDispSQL Then
            FormOuput.Show()
            FormOuput.config_log(info.Replace(vbCrLf, " "), False)
        End If
    End Sub
End Module
End Namespace
