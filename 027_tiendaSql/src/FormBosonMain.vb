' Imports order spreadsheets or CSV files and turns each file into one order. A file is loaded by
' uploadfile1 into ClassFiles.Session_tbOrderBatch and shown in the grid; ProcessStart then reads
' its first table, and 生成一张单据Boson builds the order from the first row's customer fields and every
' row's product code, quantity and price. The form-level fields Table, 批次, curFile and the two
' counters carry state between these steps, so uploadfile1 must run before ProcessStart.
' getNewOrdersFX repeats load-then-process for every matching file in My.Settings.BosonDir, and a
' file is moved to its DONE subfolder only when nothing in it failed.
Option Strict Off
Option Explicit On
Imports System.Data
Imports DORVOLIO
Imports System.Text
Imports DORVOLIO.vb
Imports DORVOLIO.Services
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormBosonMain
    ''' <summary>
    ''' Resolved from the application's service provider when the form is built; GetRequiredService
    ''' throws if POSLogService is not registered.
    ''' </summary>
    Friend __log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()

    ''' <summary>
    ''' Set from ClassOrders.NewOrder for the current file and used as the key by every later save,
    ''' the status update and the sale log.
    ''' </summary>
    Dim New_OrderID As String
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
    ''' <summary>
    ''' Batch reference made once per ProcessStart call and written into the order's header text.
    ''' </summary>
    Dim 批次 As String
    Dim Table As DataTable
    Dim ColumnsTotal As Integer
    ''' <summary>
    ''' sucess and unsucess are zeroed before each ProcessStart, by the button and by the batch
    ''' loop, and raised only by 生成一张单据Boson.
    ''' </summary>
    Dim sucess As Integer
    Dim unsucess As Integer
    ''' <summary>
    ''' Full path of the file last accepted by uploadfile1; ProcessStart moves this file into DONE.
    ''' </summary>
    Dim curFile As String = ""
    ''' <summary>
    ''' True only while getNewOrdersFX runs, so ProcessStart shows no message box for each file.
    ''' </summary>
    Dim isBatch As Boolean = False
    ''' <summary>
    ''' When True, batch import minimises the form and ends by changing the title instead of showing
    ''' a message box.
    ''' </summary>
    Public isSilent As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent because it walks the panel controls, which must already
        ' exist.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Failures, such as an empty or unopenable target, are shown to the user instead of
            ' being raised.
            System.Diagnostics.Process.Start(TextBox1.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Protected Sub _Log(i As String)
        ' Inserts at index 0, so the newest entry is always at the top of the list.
        ListBoxLog.Items.Insert(0, i)

    End Sub


    Protected Sub ProcessStart()

        Button生成单据.Enabled = False
        MessageOrder1.Text = "正在处理数据， 请稍候......"
        _Log(MessageOrder1.Text)
        ' Precondition: uploadfile1 has loaded Session_tbOrderBatch; only its first table is used,
        ' the same one the grid shows.
        Table = ClassFiles.Session_tbOrderBatch.Tables.Item(0)
        ColumnsTotal = ClassFiles.Session_tbOrderBatch.Tables.Item(0).Columns.Count

        批次 = 新参考号("")
        Dim aaa = DropDownListType.SelectedText
        ' Both branches call the same builder, so every selection imports the file as a Boson
        ' order.
        Select Case aaa

            Case "博讯订单"
                生成一张单据Boson()

            Case Else
                生成一张单据Boson()

        End Select

        ' The failure part is added only when unsucess is above zero, e.g. 1 success and 0
        ' failures gives just the success text.
        MessageOrder1.Text = "【成功导入单据" + sucess.ToString + "】 " _
            + If(unsucess > 0, " 【注意，导入失败单据：" + unsucess.ToString + "】，以下为失败的数据，可将失败单据导出到excel文件分析错误", "")
        _Log(MessageOrder1.Text)
        If Not isBatch Then ShowMessage(MessageOrder1.Text)

        Button生成单据.Enabled = False
        If unsucess = 0 Then
            Try
                If Not System.IO.Directory.Exists(My.Settings.BosonDir + "\DONE") Then
                    System.IO.Directory.CreateDirectory(My.Settings.BosonDir + "\DONE")
                End If
                ' If DONE already has a file of the same name, a time stamp is added to the moved
                ' file's name so both are kept.
                Dim doneFile As String = My.Settings.BosonDir + "\DONE\" + System.IO.Path.GetFileName(curFile)
                If System.IO.File.Exists(doneFile) Then doneFile = My.Settings.BosonDir + "\DONE\" + System.IO.Path.GetFileNameWithoutExtension(curFile) + "_" + DateTime.Now.ToString("yyyyMMddHHmmssfff") + System.IO.Path.GetExtension(curFile)
                ' Any error from creating the folder or moving the file is logged and leaves the
                ' file where it was.
                System.IO.File.Move(curFile, doneFile)

            Catch ex As Exception
                MessageOrder1.Text = "移动文件到完成文件夹出错," + ex.Message
                _Log(MessageOrder1.Text)
            End Try

        Else

            ' On failure the grid switches from the loaded file to ClassFiles.Session_tbExp.
            GridView1.DataSource = ClassFiles.Session_tbExp
            GridView1.Refresh()
        End If
        ' The button stays usable only when at least one import failed.
        Button生成单据.Enabled = (unsucess > 0)
    End Sub


    Private Sub 生成一张单据Boson()
        Dim orderCreated As Boolean = False
        Try
            ' Row 0, column 0 holds the bill number; an empty table makes Rows.Item(0) throw,
            ' which the outer Catch counts as a failure.
            Dim o = Table.Rows.Item(0).Item(0)
            If o IsNot Nothing Then

                ' Item returns Object, so Length is resolved at run time under Option Strict Off;
                ' a blank bill number counts as a failure and no order is made.
                If o.Length = 0 Then
                    _Log("账单号 NULL!! 生成一张单据失败！ ")
                    unsucess += 1
                    Return
                End If

                _Log("生成一张单据 - ")
                Dim sb As New StringBuilder
                '账单号,公司,姓名,街道,邮编,电话,手机,传真
                Dim Company = Table.Rows.Item(0).Item(3).ToString
                Dim aName = Table.Rows.Item(0).Item(3).ToString
                Dim aPhone = Table.Rows.Item(0).Item(4).ToString
                ' Customer fields are read by fixed column position from row 0, so the file layout
                ' must keep these columns in place.
                Dim aAdresse1 = Table.Rows.Item(0).Item(14).ToString
                Dim aPostcode = Table.Rows.Item(0).Item(17).ToString
                Dim aRemark = Table.Rows.Item(0).Item(19).ToString


                sb.AppendLine("账单号 " + o.ToString)
                sb.AppendLine("公司 " + Company)
                sb.AppendLine("姓名 " + aName)


                sb.AppendLine("街道 " + aAdresse1)
                sb.AppendLine("邮编 " + aPostcode)
                sb.AppendLine("电话 " + aPhone)
                sb.AppendLine("备注 " + aRemark)

                ' Apostrophes in the header text become ‘ before it is passed on, and the returned
                ' ID drives all later saves for this file.
                New_OrderID = ClassOrders.NewOrder("新网络订单[博讯][批次]" + 批次 + "   " & vbCrLf & sb.ToString.Replace("'", "‘"), "生成网络订单号", "", Nothing)

                orderCreated = True
                _Log("OID : " + New_OrderID)
                _Log("账单号 : " + o.ToString)

                '下单人信息
                Dim ofJsonObj As DORVOLIO.Models.OrdersfJson = vb.MsSQL.GetOrdersfjson(New_OrderID)
                If ofJsonObj Is Nothing Then
                    ofJsonObj = New OrdersfJson()
                End If
                '--下单人信息 完

                Try
                    ofJsonObj.UKEY = 新参考号("C")
                    ofJsonObj.STEP = "VIP【生成网络订单】"
                    ' Stores the list position of the chosen supplier, not its text; with no
                    ' selection the index is -1.
                    ofJsonObj.SupplierID = DropDownListSupplier.SelectedIndex
                    ofJsonObj.ExUKEY = o.ToString

                    ofJsonObj.ExOID = o.ToString
                    ofJsonObj.ExTitle = "博讯"

                    ofJsonObj.PacketStatus = "收单"
                    Try
                        ofJsonObj.cPhone = aPhone
                        ofJsonObj.cCompany = Company
                        ofJsonObj.cName = aName

                        ofJsonObj.cAdress = aAdresse1
                        ofJsonObj.cPostcode = aPostcode

                    Catch ex As Exception

                    End Try
                    Try
                        ' Records the name the file is expected to have in DONE; the move itself
                        ' happens later in ProcessStart.
                        ofJsonObj.sourceFile = My.Settings.BosonDir + "\DONE\" + System.IO.Path.GetFileName(curFile)
                    Catch ex As Exception

                    End Try

                Catch ex As Exception

                End Try

                ' Every row is scanned, row 0 included; rows whose column 22 is empty or holds the
                ' header text 编号 are skipped.
                For i = 0 To Table.Rows.Count - 1
                    Try

                        Dim ee = Table.Rows.Item(i).Item(22).ToString

                        If ee.Length = 0 Then Continue For
                        If ee = "编号" Then
                            Continue For
                        End If

                        Dim code = ee

                        ' Columns 47 and 48 hold quantity and unit price; a value such as "2.5"
                        ' makes ToInt32 throw, so only that row is logged and skipped.
                        Dim uq = Convert.ToInt32(Table.Rows.Item(i).Item(47).ToString)
                        Dim uPrice = Convert.ToDouble(Table.Rows.Item(i).Item(48).ToString)


                        OrdersOld.SaveDetailsII(New_OrderID,
                                      code,
                                      uq, 0, 0, 0, False,
                                      uPrice,
                                      "", "", "", "", "", False, False, False, "", "", ""
                                     )


                    Catch ex As Exception
                        ' A bad row never fails the whole order; the order can still be counted as
                        ' a success with fewer lines.
                        _Log(" 单行错误：" + ex.Message)

                    End Try
                Next

                ' Runs only after all detail rows are saved, moving the order to 服务中.
                SQL_quiry1("Update Orders set Status=N'服务中' where OrderID=" + New_OrderID, False, False)
                __log.sale(New_OrderID, "新网络订单[博讯]")
                ' Turns the header lines into one line, e.g. "公司 A" and "姓名 B" become "公司 A|姓名
                ' B|", for the Remark field.
                Dim msgx = sb.ToString.Replace(vbNewLine, "|").Replace("'", "‘")
                ofJsonObj.Remark = msgx
                ' Saved last, so the stored record holds the Remark built just above.
                vb.MsSQL.SetOrdersfjson(ofJsonObj, New_OrderID)

                sucess += 1

            End If

        Catch ex As Exception
            ' Any exception here counts the file as failed, unless the order was already
            ' created; then the file counts as imported, so it is moved and not imported again.
            If orderCreated Then sucess += 1 Else unsucess += 1

            ' A later exception still counts as a success once NewOrder has returned, so the file
            ' is moved and not imported twice.
            _Log(" 生成一张单据失败！ " + ex.Message)
        End Try

    End Sub

    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click

        Try
            If System.IO.Directory.Exists(My.Settings.BosonDir) Then
                OpenFileDialogIMG.InitialDirectory = My.Settings.BosonDir
            End If
            If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
                ' The folder is saved at once; batch import and the DONE moves both use this
                ' setting.
                My.Settings.BosonDir = System.IO.Path.GetDirectoryName(OpenFileDialogIMG.FileName)
                My.Settings.Save()
                uploadfile1(OpenFileDialogIMG.FileName)

            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            ' Any error from the dialog or from loading the file is shown in Spanish or Chinese
            ' according to the saved language.
            If Not My.Settings.Language = "es-ES" Then
                MsgBox("文件不存在或者格式不能识别")
            Else
                MsgBox("Formato err")
            End If
        End Try
    End Sub

    Sub uploadfile1(photoName1 As String)
        Dim strType1 As String


        Button生成单据.Enabled = False
        ' Cleared first so that any failed load leaves it Nothing, which getNewOrdersFX checks to
        ' skip the file.
        ClassFiles.Session_tbOrderBatch = Nothing


        If photoName1.Length = 0 Then
            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "Seleccione el archivo para cargar", "请选择要上传的文件！！")
            Exit Sub
        End If

        ' The extension is the text from the last dot, lower-cased: "a.B.XLSX" gives ".xlsx"; a
        ' name with no dot makes Substring(-1) throw to the caller.
        Dim fileExt1 As Integer = photoName1.LastIndexOf(".")
        strType1 = photoName1.Substring(fileExt1).ToLower()

        ' Only .xlsx, .xls and .csv pass; anything else is reported and nothing is loaded.
        If Not strType1 = ".xlsx" Then
            If Not strType1 = ".xls" Then
                If Not strType1 = ".csv" Then
                    uptypeExcel.Text = If(My.Settings.Language = "es-ES", "¡El formato del archivo es incorrecto! Solo aceptar gif/jpg/pdf/png/jpeg/bmp.Su formato de archivo es:" + strType1, "文件格式不正确!只能传excel格式文件。您的文件格式为：" + strType1)
                    _Log(uptypeExcel.Text)
                    Exit Sub
                End If
            End If
        End If

        Dim fname As String = photoName1

        ' Set before loading, so ProcessStart moves the file that was chosen last.
        curFile = photoName1

        If strType1 = ".csv" Then
            Try
                ClassFiles.Session_tbOrderBatch = ClassFiles.ReadFile(fname, False)
                GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception
                uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。" + "错误代码：" + ex.Message
                _Log(uptypeExcel.Text)
            End Try

            ' Any error text left by ClassFiles is logged, even after a successful read.
            If ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                _Log("错误：" + ClassFiles.Session_lastErrMsg)
            End If


        Else
            ' Sheet names are read first; none found means the workbook cannot be imported.
            Dim SheetN As ArrayList = ClassFiles.ExcelSheetName(fname, False)
            If SheetN Is Nothing OrElse SheetN.Count = 0 Then
                uptypeExcel.Text = "系统异常导入文件格式错误/ 文件不能识别 / 数据为空。"
                _Log(uptypeExcel.Text)
                If ClassFiles.Session_lastErrMsg IsNot Nothing AndAlso ClassFiles.Session_lastErrMsg.ToString.Length > 0 Then
                    _Log("错误：" + ClassFiles.Session_lastErrMsg)
                End If

            Else

                Try
                    ' All found sheets are passed in, but the grid and ProcessStart use only the
                    ' first resulting table.
                    ClassFiles.Session_tbOrderBatch = ClassFiles.ExcelDataSource(fname, SheetN, False)

                    GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
                    GridView1.Refresh()
                    Button生成单据.Enabled = True
                Catch ex As Exception
                    uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。" + "错误代码：" + ex.Message
                    _Log(uptypeExcel.Text)
                End Try
            End If
        End If

    End Sub


    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click

        ' Clears the state left by the previous file before the import runs again.
        Table = New DataTable
        ColumnsTotal = 0
        sucess = 0
        unsucess = 0

        ProcessStart()

    End Sub



    Private Sub InitGVFrontendTypeSetting()


        ' Creates the shared table if needed and adds its nine columns only while it has none, so
        ' repeat calls add nothing twice.
        If ClassFiles.Session_tbScratchCard Is Nothing Then
            ClassFiles.Session_tbScratchCard = New DataTable
        End If

        If ClassFiles.Session_tbScratchCard.Columns.Count = 0 Then

            Dim workcol7 As New DataColumn
            workcol7.DataType = System.Type.GetType("System.Int32")
            workcol7.ColumnName = "serialNumber"
            Dim workcol1 As New DataColumn
            workcol1.DataType = System.Type.GetType("System.String")
            workcol1.ColumnName = "UserCode"
            Dim workcol2 As New DataColumn
            workcol2.DataType = System.Type.GetType("System.String")
            workcol2.ColumnName = "BarCode"
            Dim workcol3 As New DataColumn
            workcol3.DataType = System.Type.GetType("System.String")
            workcol3.ColumnName = "ProductName"
            Dim workcol4 As New DataColumn()
            workcol4.DataType = System.Type.GetType("System.String")
            workcol4.ColumnName = "PricePurchase"
            Dim workcol5 As New DataColumn()
            workcol5.DataType = System.Type.GetType("System.String")
            workcol5.ColumnName = "UnitPrice"
            Dim workcol6 As New DataColumn()
            workcol6.DataType = System.Type.GetType("System.String")
            workcol6.ColumnName = "QuantityPerUnit2nd"
            Dim workcol17 As New DataColumn
            workcol17.DataType = System.Type.GetType("System.String")
            workcol17.ColumnName = "QuantityPerUnit"
            Dim workcol18 As New DataColumn
            workcol18.DataType = System.Type.GetType("System.String")
            workcol18.ColumnName = "Quantity"

            Dim c() As DataColumn = New DataColumn() {workcol7, workcol1, workcol2, workcol3,
                workcol4,
                workcol5,
                workcol6,
                workcol17,
                workcol18}
            ClassFiles.Session_tbScratchCard.Columns.AddRange(c)
        End If
    End Sub

    Private Sub 全自动导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全自动导入ToolStripMenuItem.Click
        getNewOrdersFX()
    End Sub

    Sub getNewOrdersFX()
        ' If the saved folder does not exist, nothing happens and no message is shown.
        If System.IO.Directory.Exists(My.Settings.BosonDir) Then
            Try
                If isSilent Then
                    Me.WindowState = FormWindowState.Minimized
                End If
                ' Flag stays True for the whole run and is cleared at the end, in the Catch and
                ' when the form closes.
                getNewOrdersingBoson = True
                isBatch = True
                Dim extensions() As String = {"*.xls", "*.xlsx", "*.csv"}
                ' Scans only the folder's top level; files in DONE are therefore never picked up
                ' again.
                Dim fls = My.Computer.FileSystem.GetFiles(My.Settings.BosonDir + "\", FileIO.SearchOption.SearchTopLevelOnly, extensions)
                Dim i As Integer = 0
                For Each c In fls
                    Me.Text = "博讯接口:" + (i + 1).ToString()
                    i += 1
                    _Log("打开文件" + System.IO.Path.GetFileName(c))

                    uploadfile1(c)
                    ' Skips files that uploadfile1 could not load, leaving them in place.
                    If ClassFiles.Session_tbOrderBatch Is Nothing Then Continue For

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
            getNewOrdersingBoson = False
            isBatch = False
            If Not isSilent Then
                MsgBox("完成")
            Else
                Me.Text += ". 完成"
            End If
        End If
    End Sub

    Private Sub FormBosonMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the batch flag even if the form closes during an import.
        getNewOrdersingBoson = False
    End Sub

    Private Sub FormBosonMain_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
End Namespace
