' Loads an order spreadsheet (xls, xlsx or csv) into ClassFiles.Session_tbOrderBatch, turns its
' first table into one network order with header data and detail lines, and moves the file to an
' archive folder. Uploadfile1 reads a file and records its path in curFile. Callers then reset the
' success and failure counters and call ProcessStart, which copies the first table into Table and
' runs 生成一张单据fx once. That routine parses the header rows, creates the order through
' ClassOrders.NewOrder, stores extra fields with MsSQL.SetOrdersfjson, saves one detail per
' product row and sets the order status. GetNewOrdersFX repeats load-and-import for every matching
' file at the top of My.Settings.FxDir, and a file is moved into DONE only when its import had no
' failures.
Imports System.IO
Imports System.Text
Imports DORVOLIO
Imports DORVOLIO.Extensions
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports DORVOLIO.Models.Entity
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormFXmain
    Friend __log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    Protected _magicodesIEService As MagicodesIEService = App.serviceProvider.GetRequiredService(Of MagicodesIEService)()
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()
    ''' <summary>
    ''' Order ID of the document being built. It is reset to empty for each document, and staying
    ''' empty means no header was parsed, which 生成一张单据fx counts as a failure.
    ''' </summary>
    Dim New_OrderID As String = ""
    Dim TxtFilterRule As String = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
    ''' <summary>
    ''' Reference from 新参考号("") taken once per ProcessStart call and written into the new order's
    ''' text.
    ''' </summary>
    Dim 批次 As String
    ''' <summary>
    ''' First table of the loaded data set. ProcessStart sets it and 生成一张单据fx reads rows and cells
    ''' from it by fixed positions.
    ''' </summary>
    Dim Table As DataTable
    Dim ColumnsTotal As Int32
    ''' <summary>
    ''' Per-file counters. The buttons and GetNewOrdersFX zero them before each ProcessStart, and
    ''' each 生成一张单据fx call adds exactly one to one of them.
    ''' </summary>
    Dim sucess As Int32
    Dim unsucess As Int32
    ''' <summary>
    ''' Path of the last file passed to Uploadfile1. ProcessStart moves this file into DONE, and it
    ''' also builds the sourceFile value.
    ''' </summary>
    Dim curFile As String = ""
    ''' <summary>
    ''' True while GetNewOrdersFX runs, which suppresses the per-file message box in ProcessStart.
    ''' </summary>
    Dim isBatch As Boolean = False
    ''' <summary>
    ''' Set from outside the form. When True, a batch run minimizes the form and reports completion
    ''' in the title bar instead of a message box.
    ''' </summary>
    Friend isSilent As Boolean = False

    Public Sub New()
        MyBase.New
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    ''' <summary>
    ''' Mono hides a minimized window (the main menu's timer runs this import minimized, then shows
    ''' the form again on its next tick) and disposes it when it is shown again: it comes back in its
    ''' normal state first.
    ''' </summary>
    Protected Overrides Sub SetVisibleCore(value As Boolean)
        If value AndAlso Not Visible AndAlso IsHandleCreated AndAlso WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Normal
        MyBase.SetVisibleCore(value)
    End Sub

    Private Sub FormFXmain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Two-way bindings to the global settings object, written back as soon as the box changes.
        ' 使用3列格式 selects the product-row layout in 生成一张单据fx.
        CheckBox使用3列格式.DataBindings.Add("Checked", ModuleMain.全局设置, "使用3列格式", True, DataSourceUpdateMode.OnPropertyChanged)
        CheckBox强制使用OLEDB12.DataBindings.Add("Checked", ModuleMain.全局设置, "强制使用OLEDB12", True, DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项(NumExcelImportMethod, NameOf(AppSetting.ExcelImportMethod), DORVOLIO.Enums.propertyName绑定.Value, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Opens the folder path shown in the text box through the shell. A missing path only
            ' produces a message.
            System.Diagnostics.Process.Start(TextBoxFxDir.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    Protected Sub _Log(ByVal i As String)
        ' Inserting at index 0 keeps the newest entry at the top of the list.
        ListBoxLog.Items.Insert(0, i)
    End Sub

    Protected Sub _LogErr(ByVal i As String)
        ' The error list is hidden at the start of each run and appears only once something is
        ' logged.
        ListBoxError.Visible = True
        ListBoxError.Items.Insert(0, i)
    End Sub

    Protected Sub ProcessStart()

        ' The button is disabled while working, and its final state is set at the end of the
        ' method from the failure count.
        Button生成单据.Enabled = False
        MessageOrder1.Text = "正在处理数据， 请稍候......"
        _Log(MessageOrder1.Text)

        ' If nothing was loaded, nothing is imported.
        If ClassFiles.Session_tbOrderBatch Is Nothing = False Then
            Table = ClassFiles.Session_tbOrderBatch.Tables(0)
            ColumnsTotal = ClassFiles.Session_tbOrderBatch.Tables(0).Columns.Count
            批次 = 新参考号("")

            ' Both branches run the same FX routine, so every selected type imports the same way.
            Select Case DropDownListType.SelectedText
                Case "FX订单"
                    生成一张单据fx()
                Case Else
                    生成一张单据fx()
            End Select

            MessageOrder1.Text = "【成功导入单据" & sucess & "】 " & If(unsucess > 0, " 【注意，导入失败单据：" & unsucess & "】，以下为失败的数据，可将失败单据导出到excel文件分析错误", "")
            _Log(MessageOrder1.Text)
            ' In batch mode the summary only goes to the log, so a folder run is not interrupted
            ' by a dialog for each file.
            If isBatch = False Then ShowMessage(MessageOrder1.Text)

            Button生成单据.Enabled = False
            ' A file is archived only on a clean import and when the setting does not forbid
            ' moving. A file with a failure stays in FxDir, so the next folder run picks it up
            ' again.
            If unsucess = 0 AndAlso 全局设置.接口数据导入后不转移到完成文件夹 = False Then
                Try
                    If Directory.Exists(My.Settings.FxDir & "\DONE") = False Then Directory.CreateDirectory(My.Settings.FxDir & "\DONE")
                    ' If DONE already has a file with this name, a time stamp is added to the
                    ' moved file's name so both are kept.
                    Dim doneFile As String = My.Settings.FxDir & "\DONE\" & Path.GetFileName(curFile)
                    ' Example: if DONE already holds a.xlsx, the new file becomes
                    ' a_20240101120000123.xlsx, using milliseconds so that repeated clashes rarely
                    ' collide.
                    If File.Exists(doneFile) Then doneFile = My.Settings.FxDir & "\DONE\" & Path.GetFileNameWithoutExtension(curFile) & "_" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & Path.GetExtension(curFile)
                    File.Move(curFile, doneFile)
                Catch ex As Exception
                    MessageOrder1.Text = "移动文件到完成文件夹出错," & ex.Message
                    _LogErr(MessageOrder1.Text)
                End Try
            Else
                ' On failure or when moving is off, the grid shows ClassFiles.Session_tbExp
                ' instead of the imported rows.
                GridView1.DataSource = ClassFiles.Session_tbExp
                GridView1.Refresh()
            End If
        End If
        ' After a clean import the button stays disabled until another file is loaded, which
        ' blocks importing the same sheet twice. After a failure it is enabled for a retry.
        Button生成单据.Enabled = (unsucess > 0)
    End Sub

    Private Sub 生成一张单据fx()
        Try
            ' The first cell carries the header line. Any exception in the routine, such as a
            ' table with no rows, lands in the outer Catch and counts as one failure.
            Dim i1 = Table.Rows(0)(0)
            If i1 IsNot Nothing Then
                ' A sheet that starts directly with the address line is the export without the
                ' order header, and it is rejected.
                If i1.ToString().Replace(" ", "").StartsWith("联系地址") Then
                    unsucess += 1 : _LogErr(" FX格式导出第一行必须带 ' 订单编号 : Yxxxxx 客户名称 : xxx 业务员 : xxx' ") : Exit Try
                End If
                If i1.ToString().Length = 0 AndAlso i1.Length = 0 Then
                    _LogErr("账单号 NULL!! 生成一张单据失败！ ") : unsucess += 1 : Exit Try
                End If
                _Log("生成一张单据 - ")
                Dim head As New StringBuilder()
                Dim headstr As String = Nothing
                New_OrderID = ""
                ' The header is parsed only when "公司名称" appears after the start of the first cell.
                ' Otherwise New_OrderID stays empty and the check below fails the document.
                If i1.ToString().IndexOf("公司名称") > 0 OrElse i1.ToString().IndexOf("公司名称") > 0 Then '移动端导出格式 默认报错出信息
                    headstr = Table.Columns(0).ColumnName.ToString()
                    ' Example: the column name "订单编号 : Y123 客户名称 : ABC 业务员 : xxx" splits on ":"
                    ' into four parts. Part 1 gives the bill number "Y123" once " 客户名称 " is
                    ' removed, and part 3 gives the salesperson "xxx".
                    Dim sArray As String() = headstr.Split(":")

                    ' Row 0 is split on ":" as well. Parts 1, 2 and 3 give the company, the name
                    ' line and the phone line, and a missing part throws an exception that fails
                    ' the whole document.
                    Dim PNN = Table.Rows(0)(0).ToString().Split(":") '客户名字
                    ' Example: "联系地址 : A, 28001, Madrid" yields street "A", postcode "28001", city
                    ' "Madrid" and an empty country. Missing trailing parts stay empty.
                    Dim ARR As String() = Table.Rows(1)(0).ToString().Replace("联系地址 : ", "").Split(",") '联系地址
                    Dim txt电话1 As String = Table.Rows(2)(0).ToString() '电话


                    '获取sales
                    Dim sales As String = "注意：业务员导入不成功"

                    If sArray.Length > 3 Then
                        sales = sArray(3).Trim(" ")
                    Else
                        ' When merged cells cut the column name short, the same header text is
                        ' read from the 42nd row. If that also fails, the placeholder text is kept
                        ' silently.
                        Try '合并单元格后获取不到，从第42行获取
                            headstr = Table.Rows(41)(0).ToString()
                            Dim s1Array As String() = headstr.Split(":")
                            sales = s1Array(3).Trim(" ")
                        Catch ex As Exception
                        End Try
                    End If

                    Dim txt客户 = PNN(1).Replace(" 客户名称 ", "").Trim(" ")
                    Dim txt电话 = PNN(2).Replace(" 电话 ", "").Trim(" ")
                    Dim txt地址 = PNN(3).Trim(" ")
                    Dim txt街道 = ARR(0).Trim(" ")
                    Dim txt邮编 = ""
                    If ARR.Length > 1 Then txt邮编 = ARR(1).Trim(" ")
                    Dim txt城市 = ""
                    If ARR.Length > 2 Then txt城市 = ARR(2).Trim(" ")
                    Dim txt国家 = ""
                    If ARR.Length > 3 Then txt国家 = ARR(3).Trim(" ")
                    Dim txt税号 = txt电话1.Trim(" ")
                    ' Row 2 supplies the tax number and row 4 the remark, with its "订单备注 : "
                    ' prefix removed.
                    Dim txt备注 = Table.Rows(4)(0).ToString().Replace("订单备注 : ", "").Trim(" ")

                    '第一行作为头信息
                    '---------------
                    i1 = sArray(1).Replace(" 客户名称 ", "").Trim(" ")
                    head.AppendLine("账单号 " & i1)

                    head.AppendLine("业务员 " & sales)
                    head.AppendLine("公司 " & txt客户)

                    ' PNN(2) is written under 姓名 and into cName, and PNN(3) under 电话 and into
                    ' cPhone.
                    head.AppendLine("姓名 " & txt电话)
                    head.AppendLine("街道 " & txt街道)

                    head.AppendLine("税号 " & txt税号)
                    head.AppendLine("邮编 " & txt邮编)
                    head.AppendLine("城市 " & txt城市)
                    head.AppendLine("地区 " & txt国家)
                    head.AppendLine("电话 " & txt地址)

                    head.AppendLine("备注 " & txt备注)

                    ' The header is embedded in the order text with ASCII single quotes turned
                    ' into full-width ones. The returned ID is used for every later call.
                    New_OrderID = CStr(ClassOrders.NewOrder("新网络订单[fx][批次]" & 批次 & "   " & vbCrLf & head.ToString().Replace("'", "‘"), "生成网络订单号", "", Nothing))
                    _Log("OID : " & New_OrderID)
                    _Log("账单号 : " & i1.ToString())

                    ' Existing extra data for the ID is reused if present. The inner Try blocks
                    ' swallow field errors so the record is still saved below.
                    Dim en = MsSQL.GetOrdersfjson(New_OrderID)
                    If en Is Nothing Then en = New Models.OrdersfJson()
                    Try
                        en.UKEY = 新参考号("C")
                        en.STEP = "VIP【生成网络订单】"
                        en.SupplierID = CStr(DropDownListSupplier.SelectedIndex)
                        en.ExUKEY = i1.ToString()
                        en.ExOID = i1.ToString()
                        en.ExTitle = "fx"
                        en.PacketStatus = "收单"

                        Try
                            en.cPhone = txt地址
                            en.cCompany = txt客户
                            en.cName = txt电话
                            en.cTaxNo = txt税号
                            en.cAdress = txt街道
                            en.cPostcode = txt邮编
                            en.cCity = txt城市
                            en.cCountry = txt国家
                        Catch ex As Exception
                        End Try
                        Try
                            ' Records the DONE path under the file's plain name, the place
                            ' ProcessStart moves the file to after a clean import.
                            en.sourceFile = My.Settings.FxDir & "\DONE\" & Path.GetFileName(curFile)
                        Catch ex As Exception
                        End Try
                    Catch ex As Exception
                    End Try

                    '以终为主
                    Dim txtremark = head.ToString().Replace(vbCrLf, "|").Replace("'", "‘")
                    en.Remark = txtremark
                    MsSQL.SetOrdersfjson(en, New_OrderID)
                End If
                If New_OrderID.Length = 0 Then
                    unsucess += 1 : _LogErr("NULL!! 生成一张单据失败！ 未找到有效单据头") : Exit Try
                End If
                If 全局设置.使用3列格式 Then
                    ' Three-column layout: c runs 1, 7, 13, and each group holds code at c, price
                    ' at c+1 and quantity at c+2. For example, c=7 reads columns 7, 8 and 9 from
                    ' the 7th row onward.
                    For c = 1 To 15 Step 6 '横列的循环次数，3列一组
                        For i = 6 To Table.Rows.Count - 1 '纵列的循环次数，从第7行开始轮询
                            Try
                                Dim pcode = Table.Rows(i)(c).ToString()
                                ' Blank cells and repeated "编号" header cells are skipped rather
                                ' than saved.
                                If pcode.Length = 0 OrElse pcode = "编号" Then
                                    Continue For
                                End If

                                Dim nums As Int32 = CInt(Table.Rows(i)(c + 2).ToString())
                                Dim price As Double = Convert.ToDouble(Table.Rows(i)(c + 1).ToString())


                                OrdersOld.SaveDetailsII(New_OrderID, pcode, nums, 0, 0, 0, False, CStr(price), "", "", "", "", "", False, False, False, "", "", "")
                            Catch ex As Exception
                                ' A bad row is only logged. It does not change unsucess, so the
                                ' file can still count as a success and be archived.
                                _LogErr(" 单行错误：" + ex.Message)
                            End Try
                        Next
                    Next
                Else
                    ' Single layout: code in column 1, quantity in column 5 and price in column 6,
                    ' again from the 7th row onward.
                    For i = 6 To Table.Rows.Count - 1 '纵列的循环次数，从第7行开始轮询
                        Try
                            Dim pcode = Table.Rows(i)(1).ToString()
                            If pcode.Length = 0 OrElse pcode = "编号" Then
                                Continue For
                            End If

                            Dim nums As Int32 = CInt(Table.Rows(i)(1 + 4).ToString())
                            Dim price As Double = Convert.ToDouble(Table.Rows(i)(1 + 5).ToString())
                            OrdersOld.SaveDetailsII(New_OrderID, pcode, nums, 0, 0, 0, False, CStr(price), "", "", "", "", "", False, False, False, "", "", "")
                        Catch ex As Exception
                            _LogErr(" 单行错误：" + ex.Message)
                        End Try
                    Next
                End If

                ' The status is set only after the details are saved, then the sale is logged and
                ' the document counts as a success.
                SQL_quiry1("Update Orders set Status=N'服务中' where OrderID=" & New_OrderID, False, False)
                __log.sale(New_OrderID, "  新网络订单[fx]")
                sucess += 1
            Else
                ' Reached when the first cell is Nothing.
                unsucess += 1 : _LogErr("NULL!! 生成一张单据失败！ ")
            End If
        Catch ex As Exception
            unsucess += 1
            _LogErr(" 生成一张单据失败！ " + ex.Message)
        End Try
    End Sub

    Private Sub 打开文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开文件ToolStripMenuItem.Click
        Try
            If Directory.Exists(My.Settings.FxDir) Then
                OpenFileDialogIMG.InitialDirectory = My.Settings.FxDir
            End If
            If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
                ' The chosen file's folder becomes the new FxDir and is saved, so folder runs and
                ' later dialogs start there.
                My.Settings.FxDir = Path.GetDirectoryName(OpenFileDialogIMG.FileName) : My.Settings.Save()
                Uploadfile1(OpenFileDialogIMG.FileName)
            End If
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
    End Sub

    Public Sub Uploadfile1(ByVal photoName1 As String)
        Button生成单据.Enabled = False
        ' Cleared first so that a failed read leaves nothing loaded, and a following ProcessStart
        ' then skips this file.
        ClassFiles.Session_tbOrderBatch = Nothing

        If photoName1.Length = 0 Then
            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "Seleccione el archivo para cargar", "请选择要上传的文件！！")
            Exit Sub
        End If

        Dim index = photoName1.LastIndexOf(".")
        Dim fileType As String = Path.GetExtension(photoName1).ToLowerInvariant()
        ' The extension is lower-cased first, so ".XLSX" is accepted.
        If fileType <> ".xlsx" AndAlso fileType <> ".xls" AndAlso fileType <> ".csv" Then '文件格式
            uptypeExcel.Text = If(My.Settings.Language = "es-ES", "¡El formato del archivo es incorrecto! Solo aceptar gif/jpg/pdf/png/jpeg/bmp." & "Su formato de archivo es:" & fileType, "文件格式不正确!只能传excel格式文件。您的文件格式为：" & fileType)
            _Log(uptypeExcel.Text) : Exit Sub
        End If

        Dim filename = photoName1
        Dim fileShortname = Path.GetFileName(photoName1)  ' ** 得到上传文件的文件名部分
        ' Set before reading, so ProcessStart moves whichever file was last attempted.
        curFile = photoName1

        '  pass a file path and get a datatable object as result
        If fileType = ".csv" Then
            Try
                ClassFiles.Session_tbOrderBatch = ClassFiles.ReadFile(filename, False)

                GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)

                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception
                uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & fileShortname & " - " & ex.Message
                _LogErr(uptypeExcel.Text)
            End Try

            ' The CSV reader may report problems through Session_lastErrMsg without throwing. A
            ' null message makes the comparison Nothing, which If treats as false.
            If ClassFiles.Session_lastErrMsg?.ToString().Length > 0 Then
                _LogErr("错误：" & fileShortname & " - " & ClassFiles.Session_lastErrMsg)
            End If

        Else
            Try
                ClassFiles.Session_tbOrderBatch = ClassFiles.ImportExcel(filename, App.serviceProvider, True)
                ' A Nothing result is turned into an exception so that it shows the same error
                ' text as a failed read.
                If ClassFiles.Session_tbOrderBatch Is Nothing Then Throw New ArgumentException("")
                GridView1.DataSource = ClassFiles.Session_tbOrderBatch.Tables(0)
                GridView1.Refresh()
                Button生成单据.Enabled = True
            Catch ex As Exception
                uptypeExcel.Text = "系统异常：导入文件格式错误/文件不能识别/数据为空。错误代码：" & fileShortname & " - " & ex.Message
                _LogErr(uptypeExcel.Text)
            End Try
        End If

    End Sub

    Private Sub Button生成单据_Click(sender As Object, e As EventArgs) Handles Button生成单据.Click
        ' Resets the per-file state, so the counters and summary reflect only this import.
        Table = New DataTable()
        ColumnsTotal = 0
        sucess = 0 : unsucess = 0
        ListBoxError.Visible = False
        ProcessStart()
    End Sub

    Private Sub InitGVFrontendTypeSetting()

        ' Creates the scratch-card table on first use and adds its nine columns only while it has
        ' none, so repeated calls never duplicate columns. serialNumber is Int32 and the rest are
        ' strings.
        If ClassFiles.Session_tbScratchCard Is Nothing Then ClassFiles.Session_tbScratchCard = New DataTable() '初始化
        If ClassFiles.Session_tbScratchCard.Columns.Count = 0 Then
            '新建列 列标题 列类型
            Dim dcserialNumber As New DataColumn With {.DataType = Type.GetType("System.Int32"), .ColumnName = "serialNumber"}
            Dim dcUserCode As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "UserCode"}
            Dim dcBarCode As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "BarCode"}
            Dim dcProductName As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "ProductName"}
            Dim dcPricePurchase As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "PricePurchase"}
            Dim dcUnitPrice As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "UnitPrice"}
            Dim dcQuantityPerUnit2nd As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "QuantityPerUnit2nd"}
            Dim dcQuantityPerUnit As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "QuantityPerUnit"}
            Dim dcQuantity As New DataColumn With {.DataType = Type.GetType("System.String"), .ColumnName = "Quantity"}
            Dim NewColumns() As DataColumn = {dcserialNumber, dcUserCode, dcBarCode, dcProductName, dcPricePurchase, dcUnitPrice,
                dcQuantityPerUnit2nd, dcQuantityPerUnit, dcQuantity}

            '添加列
            ClassFiles.Session_tbScratchCard.Columns.AddRange(NewColumns)
        End If
    End Sub

    Private Sub 全自动导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全自动导入ToolStripMenuItem.Click
        GetNewOrdersFX()
    End Sub

    Friend Sub GetNewOrdersFX()
        ' Nothing happens, not even the completion notice, when FxDir does not exist.
        If Directory.Exists(My.Settings.FxDir) Then

            Try
                If isSilent = True Then Me.WindowState = FormWindowState.Minimized
                ListBoxError.Visible = False
                ' Shared in-progress flag. It is cleared after the loop, in the Catch, and when
                ' the form closes.
                getNewOrdersingFx = True
                isBatch = True
                '从文件夹中获取所有文件
                Dim fileList As String() = {"*.xls", "*.xlsx", "*.csv"}
                'following statement selects only top-level
                Dim Files = My.Computer.FileSystem.GetFiles(My.Settings.FxDir & "\", FileIO.SearchOption.SearchTopLevelOnly, fileList)
                Dim i = 0
                '每个文件进行遍历， 
                For Each f In Files
                    Me.Text = "FX接口:" & i + 1 : i += 1
                    _Log("打开文件" & Path.GetFileName(f))
                    ' Each file is loaded, then the state is reset and imported, the same sequence
                    ' the import button follows.
                    Uploadfile1(f)
                    Table = New DataTable()
                    ColumnsTotal = 0
                    sucess = 0 : unsucess = 0
                    ProcessStart()
                Next
            Catch ex As Exception
                ' An exception stops the remaining files, and files not yet processed stay in the
                ' folder.
                MsgBox(ex.Message)
                isBatch = False
                getNewOrdersingFx = False
            End Try
            getNewOrdersingFx = False
            isBatch = False
            If isSilent = False Then
                MsgBox("完成")
            Else
                Me.Text += ". 完成"
            End If
        End If

    End Sub

    Private Sub FormFXmain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Makes sure the in-progress flag set by GetNewOrdersFX does not stay set after the form
        ' closes.
        ModuleMain.getNewOrdersingFx = False
    End Sub

    Private Sub 修复win10更新导致部分excel不能正确导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 修复win10更新导致部分excel不能正确导入ToolStripMenuItem.Click
        System.Diagnostics.Process.Start(StaticURL.Fixwin10excel)
    End Sub

    Private Sub Button保存_Click(sender As Object, e As EventArgs) Handles Button保存.Click
        ' Persists the setting values bound in FormFXmain_Load.
        AppSettingVB.SaveSettings()
    End Sub
End Class
End Namespace
