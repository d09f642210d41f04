''' <summary>
''' Runs a polling print service and a batch print test. A timer, switched by the menu or the
''' AutoStartPrintServer setting, reads the oldest unhandled TaskList row on each tick. It splits
''' the row's Task text on "=" and hands the parts to selectWebFun, which moves to the UI thread
''' and, for "print", starts 手撸控件.打印 on a background thread. Settings are JSON from My.Settings.cfgs
''' or txtCFG and are loaded through 手撸控件.获取设置 before each use. The test buttons run a 50-item batch
''' whose successes raise Completed, which advances the progress bar and reports once the last item
''' is done.
''' </summary>
Public Class FormExtFuns
    ''' <summary>
    ''' Holds the label's colour from load; each tick swaps the label between it and green, so the
    ''' label blinks as a heartbeat while polling runs.
    ''' </summary>
    Dim lbStatus_BackColor As Color

    Private Sub Button打印服务器_Click(sender As Object, e As EventArgs) Handles 打印服务器ToolStripMenuItem.Click
        打印服务器()
    End Sub
    ''' <summary>
    ''' Flips the polling timer's state and shows the new state on the status label, so calling it
    ''' twice restores the original state.
    ''' </summary>
    Private Sub 打印服务器()
        If TimerChkWebPrint.Enabled = True Then
            TimerChkWebPrint.Enabled = False
            ToolStrip服务状态.Text = "停止"
        Else
            TimerChkWebPrint.Enabled = True
            ToolStrip服务状态.Text = "启动"
        End If
    End Sub
    Public Delegate Sub selectWebFunGetBack(ByVal args1 As String())
    ''' <summary>
    ''' args1 is a task text split on "=": "print=123" gives {"print","123"}, with the command first
    ''' and its argument second, while a text without "=" gives one element and only updates the
    ''' status.
    ''' </summary>
    Private Sub selectWebFun(ByVal args1 As String())
        If ToolStrip服务状态.InvokeRequired Then
            Dim d As New selectWebFunGetBack(AddressOf selectWebFun)
            ' The array is wrapped in an Object array so Invoke passes it as the single parameter
            ' instead of spreading its strings as separate arguments.
            Me.Invoke(d, New Object() {args1})
        Else
            If args1.Length = 1 Then
                ToolStrip服务状态.Text = "收到请求"
                Return
            End If
            Select Case args1(0)
                Case "print"
                    Try
                        NotifyIcon1.Icon = My.Resources.Resources.Flower___Ice_24651
                        手撸控件.获取设置(My.Settings.cfgs)
                        Dim args(1) As String
                        args(0) = args1(1)
                        ' The checkbox state is stored as the text "True" or "False" because args
                        ' is a String array.
                        args(1) = CheckBoxPDF.Checked
                        Dim pthread1 = New Threading.Thread(AddressOf 手撸控件.打印)
                        ' A background thread keeps the UI and the timer responsive during
                        ' printing and doesn't hold the process open at exit.
                        pthread1.IsBackground = True
                        pthread1.Start(args)
                        txtLog.Text += vbCrLf & "打印" & args1(1)
                    Catch ex As Exception
                        ToolStrip服务状态.Text = "打开单据失败 "
                    End Try
                    ToolStrip服务状态.Text = "打印申请" & args1(1)
                Case "printTicket"
                    ' The ticket and pick-up commands only report the request on the label;
                    ' nothing is printed for them here.
                    ToolStrip服务状态.Text = "打印小票申请" & args1(1)
                Case "printTicketED"
                    ToolStrip服务状态.Text = "打印ED小票申请" & args1(1)
                Case "tihuo"
                    ToolStrip服务状态.Text = "打印提货单" & args1(1)
                Case "printCart"
                    Try
                    Catch ex As Exception

                    End Try
                    ToolStrip服务状态.Text = "打印推车" & args1(1)
                    ToolStrip服务状态.Text = ToolStrip服务状态.Text
                Case "printStockName"
                    Try
                    Catch ex As Exception

                    End Try
                    ToolStrip服务状态.Text = "打印库位" & args1(1)
                    ToolStrip服务状态.Text = ToolStrip服务状态.Text
            End Select
        End If
    End Sub
    Private Sub TimerChkWebPrint_Tick(sender As Object, e As EventArgs) Handles TimerChkWebPrint.Tick
        ' The timer is stopped for the whole tick so a slow query or dispatch can't overlap the
        ' next tick; every exit path below re-enables it.
        TimerChkWebPrint.Enabled = False
        If ToolStrip服务状态.BackColor = lbStatus_BackColor Then
            ToolStrip服务状态.BackColor = Color.Green
            NotifyIcon1.Icon = My.Resources.Resources.sun
        Else
            ToolStrip服务状态.BackColor = lbStatus_BackColor
            NotifyIcon1.Icon = My.Resources.Resources.cloud_sun
        End If
        ' With no configuration in either place, the tick only blinks the label.
        If My.Settings.cfgs = "" And txtCFG.Text = "" Then
            TimerChkWebPrint.Enabled = True
            Return
        End If
        Try
            手撸控件.获取设置(If(My.Settings.cfgs <> "", My.Settings.cfgs, txtCFG.Text))
            If 手撸控件.设置项.ConnectionString.Length = 0 Then
                TimerChkWebPrint.Enabled = True
                Return
            End If
            Dim conn As New SqlClient.SqlConnection(手撸控件.设置项.ConnectionString)
            conn.Open()
            Try
                ' A null Code marks a pending task, and TOP 1 ordered by ID takes the oldest, so a
                ' backlog of five tasks drains over five ticks.
                Dim qry As String = "select top 1 ID,Task  from TaskList where Code is null order by ID;"
                Dim command As New SqlClient.SqlCommand(qry, conn)
                Dim reader As SqlClient.SqlDataReader = command.ExecuteReader()
                While reader.Read()
                    Dim rowID As Integer = reader.GetInt32(0)
                    Dim task As String = reader.GetString(1)
                    ' Each "=" starts a new part, so "print=a=b" gives three parts and only the
                    ' second is used as the argument.
                    Dim cmd = task.Split("=")
                    selectWebFun(cmd)
                    ' The row is marked done right after dispatch; for "print" the dispatch only
                    ' starts a thread, so a later print failure doesn't leave the row pending.
                    DORVOLIO.vb.MsSQL.SQL_quiry1("update TaskList set Code='done' where ID=" & rowID, False, False)
                End While
            Finally
                ' The connection is closed even when dispatch throws; the exception then reaches
                ' the outer Catch.
                conn.Close()
                conn.Dispose()
            End Try
        Catch ex As Exception
            ' Errors are only logged, and polling resumes after the Catch.
            txtLog.Text += vbCrLf & "错误 " & ex.Message
        End Try
        TimerChkWebPrint.Enabled = True
    End Sub
    Private Sub FormExtFuns_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The handler is registered first so that batch completions are counted.
        AddHandler Completed, AddressOf ThreadCompletedQ
        ' The colour is captured before 打印服务器 can start the timer that compares against it.
        lbStatus_BackColor = ToolStrip服务状态.BackColor
        If My.Settings.AutoStartPrintServer Then 打印服务器()
        ' Command() gives the command-line text after the program name; when present, it is
        ' treated as the configuration JSON and printed once at startup.
        Dim cmds1 As Object = Command()
        If cmds1 Is Nothing Then Return
        If cmds1.length = 0 Then Return
        txtCFG.Text = cmds1
        手撸控件.获取设置(cmds1)
        ' Started without an argument, the print relies only on the settings just loaded.
        Dim pthread1 = New Threading.Thread(AddressOf 手撸控件.打印)
        pthread1.IsBackground = True
        pthread1.Start()
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Form_Resize()

    End Sub

    Private Sub ButtonSyncPhoto_Click(sender As Object, e As EventArgs) Handles ButtonSyncPhoto.Click

    End Sub

    Private Sub btnCajon2_Click(sender As Object, e As EventArgs) Handles btnCajon2.Click
        ' The drawer hangs on the printer of the saved settings (PrinterCookName).
        手撸控件.获取设置(If(My.Settings.cfgs <> "", My.Settings.cfgs, txtCFG.Text))
        ' The pulse call's return value is appended to the log as text.
        txtLog.Text += vbCrLf & DORVOLIO.Services.Printer.Prn_pulse(手撸控件.设置项.PrinterCookName)
    End Sub

    Private Sub btnCHN2_Click(sender As Object, e As EventArgs) Handles btnCHN2.Click
        商品名语言("2")
    End Sub

    Private Sub btnES2_Click(sender As Object, e As EventArgs) Handles btnES2.Click
        商品名语言("1")
    End Sub

    ''' <summary>
    ''' The 22nd character of Facformat and Albformat picks the language of the lines' product names
    ''' (1 the Spanish part, 2 the Chinese part); it is set in the saved settings the prints read, the format padded
    ''' with zeros as 027's format settings pad it.
    ''' </summary>
    Private Sub 商品名语言(ByVal lang As String)
        ' Both keys must be present, because a missing one leaves fmt Nothing before PadRight.
        Dim cfg As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.JsonConvert.DeserializeObject(If(My.Settings.cfgs <> "", My.Settings.cfgs, txtCFG.Text))
        If cfg Is Nothing Then Return
        For Each key In {"Facformat", "Albformat"}
            Dim fmt As String = cfg(key)
            ' For "123", padding gives "123" followed by 19 zeros, and index 21 becomes lang; the
            ' changed JSON goes only to 获取设置 and isn't written back to My.Settings or txtCFG.
            cfg(key) = fmt.PadRight(22, "0"c).Remove(21, 1).Insert(21, lang)
        Next
        手撸控件.获取设置(cfg.ToString(Newtonsoft.Json.Formatting.None))
    End Sub


    Private Sub btnNewToken_Click(sender As Object, e As EventArgs) Handles btnNewToken.Click

    End Sub

    Private Sub btnReprint_Click(sender As Object, e As EventArgs) Handles btnReprint.Click

        ' With neither configuration present, a built-in sample configuration is put in txtCFG so
        ' the reprint has settings to load.
        If My.Settings.cfgs = "" And txtCFG.Text = "" Then Me.txtCFG.Text = "{""Prn_OrderID"":6,""AutoClose"":""False"",""DetailsTicketSQL"":"""",""Facformat"":""00000100009022200100010"",""Albformat"":""00000010009022200000030"",""OrderUseBarCode"":""False"",""UseEmployyeComisionWithBase"":""False"",""OrderOrderByLast2Codes"":""False"",""OrderOrderByLastCode"":""False"",""OrderPrnById"":""True"",""OrderA4_NoSort"":""False"",""PRINT_PREVIEW"":""True"",""Use3SerialFacturaID"":""False"",""F3_Txt"":""VO."",""F2_Txt"":""VP."",""CompanyName"":""DEMO SOFTWARE"",""CompanyName2"":""DEMO PROGRAMA"",""CIF_text"":""CIF:"",""TaxNo"":""demo"",""Adress"":"""",""City"":""CIUDAD DEMO"",""Region"":""REGION DEMO"",""PostalCode"":""00000"",""Phone"":""91x xxx xxx"",""Fax"":"""",""foot_txt"":""NO HACEMOS DEVOLUCION EN EFECTIVO!\r\nPERIODO DE CAMBIA EN 15 DIAS!SALVO TARA.\r\nMUCHAS GRACIAS POR SU VISITA"",""foot_txt2"":"""",""foot_txt3"":"""",""DateFormat"":""0"",""OrderA4PrnFoot"":""False"",""ReportA4_withPayMode"":""False"",""A4withClientContactName"":""False"",""PrintTicketLang1"":""0"",""MainSaleDiamelBits"":""2"",""TicketCantDemil"":""False"",""A4AlbarabPrintHead"":""False"",""Order_Customer"":""False"",""orders_PicCol_show"":""False"",""OrdersDtoDto2"":""False"",""OrdersImp2Codes"":""False"",""PuchaseInputPreBarcode"":""False"",""Use3Units"":""False"",""DoubleUnits"":""False"",""OrderPeditoCONiva"":""False"",""DebugDispSQL"":""False"",""OrderSaveTime"":""True"",""DiamelBits"":""2"",""Orders_Cus_FacturaPath"":"""",""OrdersFacturaCobocalleja"":""False"",""PageWidth"":""21"",""PageHeight"":""29.7"",""MarginTop"":""1"",""MarginLeft"":""0.5"",""MarginRight"":""0.5"",""MarginBottom"":""0.5"",""PrinterCookName"":""Brother HL-L2340D series"",""AlbaranP"":""1"",""FacturaP"":""2"",""PVS"":""False"",""PDF"":""True"",""AutoExpPDFFilename"":""True"",""FormOrders_CheckBoxFac_Checked"":""False"",""ConnectionString"":""Data Source=printserver.example,1200;Initial Catalog=demo;Persist Security Info=True;MultipleActiveResultSets=true;User ID=sa;Password=<password>;Connect Timeout=30""}"
        If My.Settings.cfgs = "" And txtCFG.Text = "" Then
            TimerChkWebPrint.Enabled = True
            Return
        End If
        手撸控件.获取设置(If(txtCFG.Text <> "", txtCFG.Text, My.Settings.cfgs))
        ' The settings loaded above prefer txtCFG over My.Settings.cfgs, the reverse of the
        ' timer's order.
        Dim pthread1 = New Threading.Thread(AddressOf 手撸控件.打印)
        pthread1.IsBackground = True
        pthread1.Start()
    End Sub

    Private Sub btnTest100_Click(sender As Object, e As EventArgs) Handles btnTest100.Click
        测试(0)
    End Sub

    Private Sub btnTest101_Click(sender As Object, e As EventArgs) Handles btnTest101.Click
        测试(1)
    End Sub

    Private Sub btnTest102_Click(sender As Object, e As EventArgs) Handles btnTest102.Click
        测试(2)
    End Sub
    ''' <summary>
    ''' Times one batch, from 测试 until ThreadCompletedAll.
    ''' </summary>
    Private stopwatch1 As New Stopwatch
    ''' <summary>
    ''' Runs 50 items: mode 0 one after another on the UI thread, mode 1 on one thread per item,
    ''' mode 2 on the thread pool; each array holds {id, PDF flag, index, total}.
    ''' </summary>
    Public Sub 测试(ByVal mode As Integer)
        stopwatch1.Restart()
        ' These pool limits apply to the whole process and are set again on each run.
        Threading.ThreadPool.SetMinThreads(3, 3)
        Threading.ThreadPool.SetMaxThreads(6, 6)
        ThreadRowCount = 50
        ThreadRowCountCompleted = 0
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = ThreadRowCount
        For i As Integer = 1 To ThreadRowCount
            Select Case mode
                Case 0
                    打印A4_输出PDF({i + 5, CheckBoxPDF.Checked, i, ThreadRowCount})
                Case 1
                    Dim pthread1 = New Threading.Thread(AddressOf 打印A4_输出PDF)
                    pthread1.IsBackground = True
                    pthread1.Start({i, CheckBoxPDF.Checked, i, ThreadRowCount})
                Case 2
                    Threading.ThreadPool.QueueUserWorkItem(AddressOf 打印A4_输出PDF, {i, CheckBoxPDF.Checked, i, ThreadRowCount})
            End Select
        Next
    End Sub
    ''' <summary>
    ''' On failure the method waits 300 ms and calls itself with the same arguments, so an item is
    ''' retried, as the A4 form's reload is, at most 10 times; after that the label shows it failed.
    ''' Completed is raised only on success, so the batch finishes only after every item has printed.
    ''' </summary>
    Public Sub 打印A4_输出PDF(ByVal arr1 As Object(), Optional ByVal tries As Integer = 0)
        Try
            Console.WriteLine($"{Now.ToString}: Task {arr1(2)}/{arr1(3)} started")
            手撸控件.打印(arr1)
            Console.WriteLine($"{Now.ToString}: Task {arr1(2)}/{arr1(3)} finished")
            ' Completed runs ThreadCompletedQ on this thread before the label update, so the count
            ' shown already includes this item.
            RaiseEvent Completed(Nothing, Nothing)

            Dim txt = $"{arr1(2)}完成/总{arr1(3)}"
            Me.Invoke(New 信息Delegate(AddressOf Thread信息), txt)
        Catch ex As Exception
            Console.WriteLine($"{Now.ToString}: Task {arr1(2)} err : {ex.Message}")
            ' tries 0 to 9 show the retry text; the failure at tries 10 is the eleventh attempt
            ' and shows the failure text.
            Dim txt = If(tries < 10, $"任务重试{arr1(2)}/{arr1(3)}", $"任务失败{arr1(2)}/{arr1(3)}")
            Me.Invoke(New 信息Delegate(AddressOf Thread信息), txt)
            If tries >= 10 Then Return
            Threading.Thread.Sleep(300)
            打印A4_输出PDF(arr1, tries + 1)
        End Try
    End Sub
    Private Event Completed As EventHandler
    Private Delegate Sub initDelegate()
    Private ThreadRowCount As Integer = 0
    Private ThreadRowCountCompleted As Integer = 0
    Private LoadFinish As Boolean = False
    ''' <summary>
    ''' Runs on the raising thread; only UI updates are marshalled through Invoke. At the 50th
    ''' completion both counters return to 0 before the final report, so the next batch starts
    ''' clean.
    ''' </summary>
    Private Sub ThreadCompletedQ(sender As Object, e As EventArgs)
        Me.Invoke(New initDelegate(AddressOf ThreadCompleted1))

        ThreadRowCountCompleted += 1
        If ThreadRowCount = ThreadRowCountCompleted Then
            ThreadRowCount = 0
            ThreadRowCountCompleted = 0
            Me.Invoke(New initDelegate(AddressOf ThreadCompletedAll))
        End If
    End Sub
    Private Delegate Sub 信息Delegate(ByVal txt As Object)

    Private Sub Thread信息(ByVal txt As Object)
        ' Appends the completed count to the caller's text, e.g. "3完成/总50/已完成3".
        Label信息.Text = $"{txt}/已完成{ThreadRowCountCompleted}"
    End Sub
    Private Sub ThreadCompletedAll()
        stopwatch1.Stop()
        ' The elapsed milliseconds are turned into readable time text by the helper.
        txtLog.Text += vbCrLf & DORVOLIO.Core.Tools.毫秒转日常时间格式(stopwatch1.ElapsedMilliseconds)
        MsgBox("批量打印完成", vbInformation, "系统提示")
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop + "\EXP_PDF")
    End Sub
    ''' <summary>
    ''' ProgressBar1.Maximum equals the batch size, so one step per success fills the bar at the
    ''' last item.
    ''' </summary>
    Private Sub ThreadCompleted1()
        If ProgressBar1.Value <= ProgressBar1.Maximum Then
            ProgressBar1.Value += 1
        End If
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        ' Exit and closing both dispose the form directly.
        Dispose(True)
    End Sub

    Private Sub FormExtFuns_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dispose(True)
    End Sub

    Private Sub 显示界面ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示界面ToolStripMenuItem.Click
        Me.Show()
        Me.Focus()
    End Sub

    Private Sub 隐藏ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 隐藏ToolStripMenuItem.Click
        ' Hiding leaves the polling timer running, so the service works from the tray.
        Me.Hide()
    End Sub
End Class
