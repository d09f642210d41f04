' Reads orders from a SQLite .db/.db3 file the user picks, shows them in grids, and turns the
' file's order detail rows into one new purchase. Opening a file runs uploadfile1, which opens a
' FreeSql connection on it, lists the 20 newest Orders in dgvLeft and copies the whole
' OrderDetails table into the shared session batch DataSet. Clicking a left row queries that same
' connection for the order's details. The generate button resets the counters and runs
' ProcessStart, which creates a purchase header, saves a detail for each usable batch row, then
' sets the purchase status. fsql_appSqlite and _itemList must be loaded before a cell click, and
' the batch table before ProcessStart.
Imports DORVOLIO
Imports DORVOLIO.Extensions
Imports DORVOLIO.inc
Imports DORVOLIO.Service
Imports DORVOLIO.Services
Imports DORVOLIO.Models
Imports DORVOLIO.Models.App
Imports FreeSql.Internal
Imports System.IO

Namespace tienda_Sql
Public Class FormAppSqlite

    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _connector As Connector
    Protected PurchaseOld As DORVOLIO.vb.PurchaseOld
    Protected log As POSLogService
    ''' <summary>
    ''' Set once per run by ProcessStart. Every detail saved in that run and the final status update
    ''' use it.
    ''' </summary>
    Dim New_OrderID As Integer         '新进货ID
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]" '过滤文件
    Dim 批次 As String
    Dim Table As DataTable
    Dim ColumnsTotal As Integer
    ''' <summary>
    ''' The two counters are reset by the generate button and updated only by the single-row
    ''' handler, so they count one run.
    ''' </summary>
    Dim sucess As Integer
    Dim unsucess As Integer
    Dim curFile As String = ""
    ''' <summary>
    ''' Replaced on each successful file choice, and the previous connection is disposed first.
    ''' </summary>
    Dim fsql_appSqlite As IFreeSql
    ''' <summary>
    ''' Holds the rows bound to dgvLeft. A grid row's index is used directly as an index into this
    ''' list.
    ''' </summary>
    Dim _itemList As List(Of Orders)

    Dim isBatch As Boolean = False
    Public isSilent As Boolean = False
    Dim ExUKEY1 As String = ""
    Dim 账单日期 As Date = Nothing
    Public Sub New(ByVal 公共 As GlobalValue, _state As SessionState, _connector As Connector, log As POSLogService)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        _公共 = 公共
        ' 2. 依赖注入
        Me._state = _state
        Me._connector = _connector
        Me.log = log
        PurchaseOld = New DORVOLIO.vb.PurchaseOld(log)

    End Sub
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Process.Start(TextBoxDir.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Inserting at index 0 keeps the newest message at the top.
    ''' </summary>
    Protected Sub _Log(i As String) '显示到日志
        Me.ListBoxLog.Items.Insert(0, (i))
    End Sub
    Protected Sub LogErr(i As String) '显示到日志
        ' ProcessStart hides this list, so it reappears only when an error occurs during or after
        ' a run.
        Me.ListBoxError.Visible = True
        Me.ListBoxError.Items.Insert(0, (i))
    End Sub
    Protected Sub ProcessStart()  '处理开始

        Me.ListBoxError.Visible = False
        Me.Button生成单据.Enabled = False
        MessageOrder1.Text = "正在处理数据， 请稍候......"    '显示到窗体的状态栏
        _Log(MessageOrder1.Text)

        Me.Table = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0)
        ' Columns(0) is read below, so a batch table with no columns throws here.
        ColumnsTotal = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0).Columns.Count '取得当前数据中到底有多少列     
        Dim ACA1 As String = DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables(0).Columns(0).Caption

        批次 = ModuleMain.新参考号("")
        ' The header is created before any row is handled so that each detail can carry its
        ' OrderID. It is still created when no row is saved.
        New_OrderID = PurchaseOld.NewPucharse("", 1, Me.批次, "", Nothing)

        '日结自己商品
        For Each row As DataRow In Me.Table.Rows
            处理商品名称数量单行Escus01(row)   '#####################处理一行
        Next row

        ' Runs only after every row has been tried, so the status marks the end of the whole
        ' import.
        _state.fsql.Update(Of DORVOLIO.Models.Entity.Purchase).Set(Function(a) a.Status = "服务中") _
                    .Where(Function(a) a.OrderID = New_OrderID).ExecuteAffrows()

        ' For example, with 5 saved and 0 failed only the first bracket appears. The failure note
        ' is added only when unsucess is above zero.
        MessageOrder1.Text = String.Format("【成功导入数据{0},进货单号{1}】 ", sucess, New_OrderID) & If(unsucess > 0, " 【注意，导入失败数据：" & unsucess & "】，以下为失败的数据，可将失败数据导出到excel文件分析错误", "")
        _Log(MessageOrder1.Text)
        ' isBatch starts False and is only read here, so the result is shown in a message as well
        ' as in the log.
        If isBatch = False Then ShowMessage(MessageOrder1.Text)

        Me.Button生成单据.Enabled = False
        Me.Button生成单据.Enabled = True
    End Sub

    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click
        _Log(String.Format("{0}: 打开", Now.ToString))
        Try
            ' The last folder used is kept in InterfacePath(0) and saved once a file is chosen, so
            ' the next dialog opens there.
            If IO.Directory.Exists(_公共.appSetting.InterfacePath(0)) Then
                OpenFileDialogIMG.InitialDirectory = _公共.appSetting.InterfacePath(0)
            End If

            If (Me.OpenFileDialogIMG.ShowDialog() = DialogResult.OK) Then
                _公共.appSetting.InterfacePath(0) = IO.Path.GetDirectoryName(Me.OpenFileDialogIMG.FileName)
                _公共.appSetting.SaveAI("打开文件ToolStripMenuItem_Click")
                Me.TextBoxDir.Text = _公共.appSetting.InterfacePath(0)
                uploadfile1(Me.OpenFileDialogIMG.FileName)
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
        _Log(String.Format("{0}: 完成", Now.ToString))
    End Sub

    Sub uploadfile1(ByVal photoName1 As String)
        Me.Button生成单据.Enabled = False

        DORVOLIO.ClassFiles.Session_tbOrderBatch = Nothing

        If (photoName1.Length = 0) Then
            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "Seleccione el archivo para cargar", "请选择要上传的文件！！")
        Else
            ' The extension starts at the last dot, and the check is case-insensitive after
            ' ToLower. A path with no dot gives -1, Substring throws, and the caller's Catch shows
            ' the format message.
            Dim appPos As Integer = photoName1.LastIndexOf(".")
            Dim fileExt As String = photoName1.Substring(appPos).ToLower()
            If (Not fileExt = ".db" AndAlso Not fileExt = ".db3") Then
                uptypeExcel.Text = If(My.Settings.Language = "es-ES", ("¡El formato del archivo es incorrecto! Solo aceptar db/db3.Su formato de archivo es:" & fileExt), "文件格式不正确!只能传db格式文件。您的文件格式为：" & fileExt)
                _Log(uptypeExcel.Text)
            Else
                curFile = photoName1
                Try
                    If fsql_appSqlite IsNot Nothing Then fsql_appSqlite.Dispose()
                    fsql_appSqlite = _connector.初始化FreeSql($"sqlite:{photoName1}", False, Nothing, False, False, True, Nothing, False, False, False, False, False, Nothing)

                    ' Takes the 20 highest IDs in descending order. The batch table filled below
                    ' is not limited in this way and holds every OrderDetails row.
                    _itemList = fsql_appSqlite.Select(Of Orders)().Limit(20).OrderByDescending(Function(x) x.ID).ToList
                    ' 导入 (ProcessStart) takes the file's order lines from the session's batch table, by the
                    ' columns it reads: 0 the product, 2 the price, 6 the quantity, 11 the line's total.
                    DORVOLIO.ClassFiles.Session_tbOrderBatch = New DataSet
                    DORVOLIO.ClassFiles.Session_tbOrderBatch.Tables.Add(fsql_appSqlite.Ado.ExecuteDataTable("SELECT * FROM OrderDetails"))
                    Me.dgvLeft.DataSource = _itemList
                    Me.dgvLeft = DORVOLIO.winformCtrl.MethodTransGridViewTitle(Me.dgvLeft, Nothing, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, My.Settings.Language, DataGridViewAutoSizeColumnsMode.DisplayedCells, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)
                    Me.TabPage1.Text = "数据"
                    Me.Button生成单据.Enabled = True
                Catch ex As Exception
                    uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & ex.Message
                    LogErr(uptypeExcel.Text)

                End Try
            End If
        End If
    End Sub

    Private Sub dgvLeft_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvLeft.CellClick
        If Me.dgvLeft.CurrentRow Is Nothing Then Exit Sub
        ' Assumes the grid's row order still matches _itemList.
        Dim bul As Integer = _itemList.Item(Me.dgvLeft.CurrentRow.Index).ID
        Me.dgvCenter.DataSource = fsql_appSqlite.Select(Of OrderDetails).Where(Function(x) x.OrderID = bul).ToList
        Me.dgvCenter = DORVOLIO.winformCtrl.MethodTransGridViewTitle(Me.dgvCenter, Nothing, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, My.Settings.Language, DataGridViewAutoSizeColumnsMode.DisplayedCells, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)

    End Sub

    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click

        ' The counters are cleared before each run, so the totals shown apply only to this run.
        Me.Table = New DataTable
        ColumnsTotal = 0
        sucess = 0
        unsucess = 0

        ProcessStart()
    End Sub

    Private Sub FormAppSqlite_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        getNewOrdersingBoson = False

    End Sub


    Private Sub 处理商品名称数量单行Escus01(row As DataRow)
        Dim amount_totalTXT, quantityTXT, priceTXT, productName As String
        amount_totalTXT = row(11).ToString
        quantityTXT = row(6).ToString
        ' Rows whose total or quantity is not numeric are skipped. They count as neither success
        ' nor failure.
        If Not IsNumeric(amount_totalTXT) OrElse Not IsNumeric(quantityTXT) Then
            Exit Sub
        End If

        priceTXT = row(2).ToString '折扣价
        productName = row(0).ToString
        Try
            ' Unit cost is the line total divided by the quantity. For example, 30 / 4 gives 7.5.
            ' CInt rounds to even, so "2.5" becomes 2. A quantity of 0 gives Double infinity,
            ' Convert.ToDecimal then throws, and the row counts as a failure.
            Dim moneyS As Decimal = Convert.ToDecimal(CDbl(amount_totalTXT) / CInt(quantityTXT))
            ' The rounded quantity and the derived unit cost are what get stored for this detail.
            PurchaseOld.SavePucharseDetails(New_OrderID, productName, CInt(quantityTXT), 0, 0, moneyS, "")
            sucess += 1
        Catch ex As Exception
            unsucess += 1
        End Try

    End Sub


    Private Sub GridView1_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvCenter.DataBindingComplete
        ' Only dgvCenter raises this, so the count is of the selected order's details. uploadfile1
        ' resets the title to "数据" without a count.
        Me.TabPage1.Text = "数据" & CStr(Me.dgvCenter.RowCount)
    End Sub


    Private Sub FormAppSqlite_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Me.TextBoxDir.Text = _公共.appSetting.InterfacePath(0)
    End Sub

    Private Sub 主表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 主表ToolStripMenuItem.Click
        Try
            ' Exports the left orders grid, titled with the current time.
            Call DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", Me.dgvLeft, "App- " & Now, 1, False, False, False, False, "", Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub 详单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 详单ToolStripMenuItem.Click
        Try
            ' Exports the detail grid for the currently selected order.
            Call DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, "", Me.dgvCenter, "App-D- " & Now, 1, False, False, False, False, "", Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

End Class
End Namespace
