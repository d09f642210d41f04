' Imports order files (Excel, CSV or TXT) into purchase orders, one order per file. A file is
' loaded by uploadfile1 into the shared DORVOLIO.ClassFiles.Session_tbOrderBatch and shown in the
' grid. ProcessStart then creates one order header, adds a detail line for each numeric row, marks
' the order and moves the file to a DONE subfolder. Files come from the open-file menu or from
' getNewOrdersFX, which runs load and import for every matching file in My.Settings.cus01Dir. The
' fields 批次, New_OrderID, sucess, unsucess, curFile and isBatch carry state between these steps,
' so counters are reset before each import.
Imports System.IO
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.vb
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Models
Namespace tienda_Sql
Public Class FormSageMain
    Inherits Form
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _connector As Connector
    ''' <summary>
    ''' Resolved from App.serviceProvider when the form is built and passed to every PurchaseOld
    ''' instance.
    ''' </summary>
    Friend __log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()

    Dim New_OrderID As Integer
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"

    Dim 批次 As String
    Dim Table As DataTable
    Dim ColumnsTotal As Integer
    Dim sucess As Integer
    Dim unsucess As Integer

    Dim curFile As String = ""
    ''' <summary>
    ''' Set during getNewOrdersFX so ProcessStart shows no message box per file and the loop runs
    ''' unattended.
    ''' </summary>
    Dim isBatch As Boolean = False
    ''' <summary>
    ''' Set by the caller before getNewOrdersFX to minimize the window and write the finish notice
    ''' into the title instead of a message box.
    ''' </summary>
    Public isSilent As Boolean = False
    Dim ExUKEY1 As String = ""    '处理Excel技术用
    Dim 账单日期 As DateTime = Nothing

    Public Sub New(ByVal 公共 As GlobalValue, ByVal _state As SessionState, _connector As Connector)

        ' 此调用是设计器所必需的。

        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        _公共 = 公共
        Me._state = _state
        Me._connector = _connector
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Hands the text box value to the shell, so a path or URL opens in its associated
            ' program; any failure is shown as a message box.
            System.Diagnostics.Process.Start(TextBox1.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub
    Protected Sub _Log(i As String)
        ' Inserting at index 0 keeps the newest entry at the top.
        ListBoxLog.Items.Insert(0, i)
    End Sub
    Protected Sub LogErr(i As String)
        ' The error list appears on the first error of a run and is hidden again when ProcessStart
        ' begins.
        ListBoxError.Visible = True
        ListBoxError.Items.Insert(0, i)
    End Sub

    ''' <summary>
    ''' Reads the first table of the loaded batch and creates one order header under a new batch
    ''' reference. It passes each row to 处理商品名称数量单行Escus01, sets the order status and reports the
    ''' success and failure counts. Counters must be zeroed before the call, as both callers do.
    ''' </summary>
    Protected Sub ProcessStart()
        ListBoxError.Visible = False
        Button生成单据.Enabled = False
        MessageOrder1.Text = "正在处理数据， 请稍候......"
        _Log(MessageOrder1.Text)
        Table = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0)
        ColumnsTotal = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0).Columns.Count
        Dim CustomerID As String = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0).Columns(0).Caption
        批次 = 新参考号("")
        Dim _pu As PurchaseOld
        _pu = New PurchaseOld(__log)

        ''创建采购单主文件，生成和返回 New_PucharseID
        New_OrderID = _pu.NewPucharse("", 1, 批次, "", Nothing)

        For Each row As DataRow In Table.Rows
            处理商品名称数量单行Escus01(row)
        Next
        ' Runs after all rows, so the order is set to "服务中" even if some lines failed.
        _state.fsql.Update(Of Purchase)().Set(Function(a) a.Status = "服务中").Where(Function(a) a.OrderID = New_OrderID).ExecuteAffrows()
        MessageOrder1.Text = String.Format("【成功导入数据{0},进货单号{1}】 ", sucess, New_OrderID) & If(unsucess > 0, " 【注意，导入失败数据：" & unsucess & "】，以下为失败的数据，可将失败数据导出到excel文件分析错误", "")
        _Log(MessageOrder1.Text)
        If Not isBatch Then ShowMessage(MessageOrder1.Text)

        Button生成单据.Enabled = False
        ' The file is moved when no line failed or when any line was imported. A file where every
        ' line failed stays in the folder and is read again by the next batch run.
        If unsucess = 0 OrElse sucess > 0 Then
            Try
                If Not Directory.Exists(My.Settings.cus01Dir & "\DONE") Then Directory.CreateDirectory(My.Settings.cus01Dir & "\DONE")
                ' If DONE already has a file with this name, a time stamp is added to the moved
                ' file's name so both are kept.
                Dim doneFile As String = My.Settings.cus01Dir & "\DONE\" & Path.GetFileName(curFile)
                ' For example, a second "a.xlsx" becomes "a_20240101120000123.xlsx" using the
                ' current time down to milliseconds.
                If File.Exists(doneFile) Then doneFile = My.Settings.cus01Dir & "\DONE\" & Path.GetFileNameWithoutExtension(curFile) & "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & Path.GetExtension(curFile)
                System.IO.File.Move(curFile, doneFile)
            Catch ex As Exception
                MessageOrder1.Text = "移动文件到完成文件夹出错," & ex.Message
                LogErr(MessageOrder1.Text)
            End Try
        End If
        ' The import button is re-enabled only after a failure, so a finished file is not imported twice.
        Button生成单据.Enabled = (unsucess > 0)
    End Sub


    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click
        _Log(Now.ToString() & ": 打开")
        Try
            If Directory.Exists(My.Settings.cus01Dir) Then
                OpenFileDialogIMG.InitialDirectory = My.Settings.cus01Dir
            End If

            If OpenFileDialogIMG.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Saving the chosen folder makes it the start folder for the next dialog and the
                ' folder scanned by getNewOrdersFX.
                My.Settings.cus01Dir = Path.GetDirectoryName(OpenFileDialogIMG.FileName)
                My.Settings.Save()
                uploadfile1(OpenFileDialogIMG.FileName)
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
        _Log(Now.ToString() & ": 完成")
    End Sub

    ''' <summary>
    ''' Clearing Session_tbOrderBatch first means any rejected or unreadable file leaves it as
    ''' Nothing, which getNewOrdersFX checks to skip that file. The import button is enabled only
    ''' after a successful read.
    ''' </summary>
    Public Sub uploadfile1(photoName1 As String)
        Button生成单据.Enabled = False
        '-----------------------------------------------
        DORVOLIO.ClassFiles.Session_tbOrderBatch = Nothing
        If (photoName1.Length = 0) Then
            If My.Settings.Language = "es-ES" Then
                uptypeExcel.Text = "Seleccione el archivo para cargar"
            Else
                uptypeExcel.Text = "请选择要上传的文件！！"
            End If
        ElseIf (photoName1.Length > 0) Then
            Dim k As Integer = photoName1.LastIndexOf(".")
            ' The extension is taken from the last dot and lowercased, so "Data.XLSX" yields
            ' ".xlsx" and passes the check.
            Dim fileEx As String = photoName1.Substring(k).ToLower()
            If (fileEx <> ".xlsx") And (fileEx <> ".xls") And (fileEx <> ".csv") And (fileEx <> ".txt") Then
                If My.Settings.Language = "es-ES" Then
                    uptypeExcel.Text = "¡El formato del archivo es incorrecto! Solo aceptar gif/jpg/pdf/png/jpeg/bmp." & "Su formato de archivo es:" & fileEx
                Else
                    uptypeExcel.Text = "文件格式不正确!只能传excel格式文件。" & "您的文件格式为：" & fileEx
                End If
                _Log(uptypeExcel.Text)
            Else
                Dim sFileName1 As String = photoName1
                curFile = photoName1

                If fileEx = ".csv" OrElse fileEx = ".txt" Then
                    Try
                        DORVOLIO.ClassFiles.Session_tbOrderBatch = DORVOLIO.ClassFiles.ReadFile(sFileName1, False)
                        GridView1.DataSource = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0)
                        GridView1.Refresh()
                        Button生成单据.Enabled = True
                    Catch ex As Exception
                        uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
                        LogErr(uptypeExcel.Text)
                    End Try
                    ' The reader's last error message is logged even when the read succeeded.
                    If DORVOLIO.ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso DORVOLIO.ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                        _Log("错误：" & DORVOLIO.ClassFiles.Session_lastErrMsg)
                    End If
                Else
                    ' Excel files need their sheet list first; an empty or Nothing list stops the
                    ' load before any data is read.
                    Dim sheets As ArrayList = DORVOLIO.ClassFiles.ExcelSheetName(sFileName1, False)
                    If (sheets Is Nothing OrElse sheets.Count = 0) Then
                        uptypeExcel.Text = "系统异常导入文件格式错误/ 文件不能识别 / 数据为空。"
                        LogErr(uptypeExcel.Text)
                        If DORVOLIO.ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso DORVOLIO.ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                            _Log("错误：" & DORVOLIO.ClassFiles.Session_lastErrMsg)
                        End If
                    Else
                        Try

                            TabPage1.Text = "数据"
                            '
                            DORVOLIO.ClassFiles.Session_tbOrderBatch = DORVOLIO.ClassFiles.ExcelDataSource(sFileName1, sheets, False)
                            '
                            GridView1.DataSource = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0)
                            GridView1.Refresh()
                            Button生成单据.Enabled = True
                        Catch ex As Exception
                            uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
                            LogErr(uptypeExcel.Text)
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click
        ' Resets per-run totals so the result message counts only this file.
        Table = New DataTable
        ColumnsTotal = 0
        sucess = 0
        unsucess = 0
        ProcessStart()
    End Sub

    Private Sub 全自动导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全自动导入ToolStripMenuItem.Click
        getNewOrdersFX()
    End Sub
    ''' <summary>
    ''' Does nothing if the folder does not exist. Only the top level is searched for the four
    ''' patterns, and each file is loaded then imported in turn. An exception aborts the remaining
    ''' files, and the batch flags are cleared afterwards in either case.
    ''' </summary>
    Sub getNewOrdersFX()

        Dim fileinfoname$
        Dim userPhoto$
        If Directory.Exists(My.Settings.cus01Dir) Then


            Try

                If isSilent Then
                    WindowState = FormWindowState.Minimized
                End If
                getNewOrdersingBoson = True
                isBatch = True
                Dim fileexpress As String() = {"*.xls", "*.xlsx", "*.csv", "*.txt"}
                Dim searchFiles = My.Computer.FileSystem.GetFiles(My.Settings.cus01Dir + "\", FileIO.SearchOption.SearchTopLevelOnly, fileexpress)
                Dim Count As Integer = 0
                For Each fileinfoname In searchFiles

                    ' The title shows a running file number, e.g. "cus01接口:3" for the third file.
                    Text = "cus01接口:" & Count + 1
                    Count += 1
                    userPhoto$ = fileinfoname

                    '//////////////////////////

                    _Log("打开文件" & Path.GetFileName(fileinfoname))
                    uploadfile1(userPhoto)
                    ' A file that failed to load is skipped without creating an order.
                    If DORVOLIO.ClassFiles.Session_tbOrderBatch Is Nothing Then Continue For
                    '------------------------------------------------------------------------------------------------
                    Table = New DataTable
                    ColumnsTotal = 0
                    sucess = 0
                    unsucess = 0
                    ProcessStart()
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
                isBatch = False
                getNewOrdersingBoson = False
            End Try

            ''///////////////////////
            getNewOrdersingBoson = False
            isBatch = False
            If Not isSilent Then
                MsgBox("完成")
            Else
                Text = Text & ". 完成"
            End If
        End If
    End Sub

    Private Sub FormSageMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears the running flag when the form closes.
        getNewOrdersingBoson = False
    End Sub

#Region "-----------------特殊处理-----------"

    ''' <summary>
    ''' Reads the barcode from column 0, the quantity from column 6 and a value from column 11. Rows
    ''' where either the column 11 value or the quantity is not numeric are skipped and count as
    ''' neither success nor failure.
    ''' </summary>
    Private Sub 处理商品名称数量单行Escus01(ByVal row As DataRow)

        Dim 中文名称 = row(11).ToString ''中文描述
        Dim 数量 = row(6).ToString '' 数量
        Dim 单价 = row(2).ToString   '' 单价
        Dim 条码 As String = row(0).ToString       ''条形码
        If IsNumeric(中文名称) AndAlso IsNumeric(数量) Then
            Try


                ' Divides the column 11 value by the quantity to get the per-unit price, e.g. 12.5
                ' with quantity 5 gives 2.5. CInt rounds the quantity first.
                Dim 价格 As Double = Convert.ToDouble(中文名称 / CInt(数量))
                Dim objPu1 As New PurchaseOld(__log)
                ''添加细节
                objPu1.SavePucharseDetails(New_OrderID, 条码, 数量, 0, 0, 价格, "")


                sucess += 1

            Catch ex As Exception
                ' A failed line raises the failure count and is listed with its error. The
                ' remaining rows are still processed into the same order.
                unsucess += 1
                LogErr(条码 & " / " & 数量 & " / " & 中文名称 & ": " & ex.Message)
            End Try
        End If
        ''
    End Sub

#End Region

    Private Sub GridView1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles GridView1.DataBindingComplete
        ' The tab caption carries the grid row count, e.g. "数据25".
        TabPage1.Text = "数据" & GridView1.RowCount
    End Sub

    ''' <summary>
    ''' Re-applies the high-DPI adjustment to the panel controls once the form has loaded.
    ''' </summary>
    Private Sub FormSageMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
End Class
End Namespace
