' Runs the follow-up actions for an order on the sales screen. It queues print tasks on the server
' and sends or exports the order as mail, PDF, Excel or XML. It also opens the cash drawer, shows
' the change, splits output by supplier, creates a customer from the order's JSON notes and finds
' an imported source file. 开单工具 takes its 销售 and 销售静态变量 from a 销售Optons, and reads the order ID
' either from an argument or from OrderIDTextBox. It does not save the order or set the customer
' itself: it raises Event执行 with a 销售Handler value and reports back through Event屏幕回显信息 or toasts.
' 销售静态变量 is one shared, lazily created holder of sale-wide flags and totals.
Imports System.IO
Imports DORVOLIO.Enums
Imports DORVOLIO.vb.MsSQL
Imports Rookie.Component

Namespace tienda_Sql
''' <summary>
''' The class keeps no state besides the two interface properties. The host drives it through I销售流程
''' and listens to its three events.
''' </summary>
Friend Class 开单工具
    Implements I销售流程

    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售

    ''' <summary>
    ''' Both values are copied as given and nothing checks them. Several methods dereference _销售, so
    ''' the options must be filled before those methods run.
    ''' </summary>
    Public Sub New(ByVal 销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub

    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke

#Region "未验证代码"

    ''' <summary>
    ''' The order is logged, then a TaskList row is inserted whose Task is "print=" plus the ID,
    ''' e.g. "print=1042" for order 1042. No printing happens here. The echo follows ExecuteAffrows,
    ''' so a failing insert throws before the success message.
    ''' </summary>
    Friend Sub 打印到服务器(OrderID As Int32)
        _销售._log.sale(OrderID, "POS打印到服务器", 0)
        _销售._state.fsql.Insert(Of DORVOLIO.Models.Entity.TaskList)().AppendData(New DORVOLIO.Models.Entity.TaskList() With {
                    .Task = $"print={OrderID}"
                }).ExecuteAffrows()

        RaiseEvent Event屏幕回显信息("发送成功", True)
    End Sub

    ''' <summary>
    ''' Works like 打印到服务器 and differs only in the task key "printTicket=".
    ''' </summary>
    Friend Sub 打印小票到服务器(OrderID As Int32)
        _销售._log.sale(OrderID, "POS打印小票到服务器", 0)
        _销售._state.fsql.Insert(Of DORVOLIO.Models.Entity.TaskList)().AppendData(New DORVOLIO.Models.Entity.TaskList() With {
                    .Task = $"printTicket={OrderID}"
                }).ExecuteAffrows()
        RaiseEvent Event屏幕回显信息("发送成功", True)
    End Sub

    ''' <summary>
    ''' The form's default instance is shown before expFile4Email receives the order ID as text, so
    ''' repeated calls reuse one window.
    ''' </summary>
    Friend Sub 单据用邮件发送(OrderID As Int32)
        FormSentMail.Show()
        FormSentMail.expFile4Email(OrderID.ToString())
    End Sub

    ''' <summary>
    ''' Runs only when AfterCheckoutExportAuto is set or the caller passes 输出. It prints an A4
    ''' report while PublicReportAutoExpPDF is true and then builds the Excel detail. Each output is
    ''' moved into the configured folder with the customer name prefixed, or left where it was
    ''' created when no usable folder exists.
    ''' </summary>
    Friend Sub 结账后自动导出(OrderID As Int32, Optional 输出 As Boolean = False)
        If _销售._公共.appSetting.AfterCheckoutExportAuto OrElse 输出 Then
            ' The folder counts only if the setting is non-empty and the directory exists. When
            ' this is false, no file is moved and the toast names a Desktop EXP_PDF path.
            Dim B_文件夹存在 = Not String.IsNullOrEmpty(_销售._公共.appSetting.AfterCheckoutExportPath) AndAlso
                                         Directory.Exists(_销售._公共.appSetting.AfterCheckoutExportPath)
            If Not B_文件夹存在 Then ToastOrders($"未设置自动导出路径,使用默认路径:{Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, "EXP_PDF")}", AlertType.Error)

            PublicReportAutoExpPDF = True
            ' Cleared here so that any value present after 打印A4 comes from this run. An empty
            ' value means there is no PDF to move.
            DORVOLIO.ClassExpToFile.AutoExpPDFFilename = ""

            Dim FileNewName As String = Nothing
            Dim NewFilePath As String = Nothing
            Dim prefix As String = Nothing

            ' Looked up once and used as the prefix for both outputs, e.g. customer ACME and
            ' 1042.pdf give ACME_1042.pdf.
            Dim 客户名称 As String
            客户名称 = _销售._state.fsql.Select(Of DORVOLIO.Models.Dto.OrdersLite)().Where(Function(a) a.OrderID = OrderID).ToOne(Of String)(Function(a) a.Customers1.CompanyName)

            Try
                打印功能.打印A4(OrderID)
                If (Not String.IsNullOrEmpty(DORVOLIO.ClassExpToFile.AutoExpPDFFilename)) AndAlso B_文件夹存在 Then
                    FileNewName = $"{客户名称}_{Path.GetFileName(DORVOLIO.ClassExpToFile.AutoExpPDFFilename)}"
                    NewFilePath = Path.Combine(_销售._公共.appSetting.AfterCheckoutExportPath, FileNewName)
                    ' prefix is set only when a PDF was moved. Otherwise it is still Nothing when
                    ' passed to Excel输出 below.
                    prefix = Path.GetFileNameWithoutExtension(DORVOLIO.ClassExpToFile.AutoExpPDFFilename)
                    ' File.Move throws if the target exists, so an earlier export with the same
                    ' name is deleted first.
                    If File.Exists(NewFilePath) Then File.Delete(NewFilePath)
                    File.Move(DORVOLIO.ClassExpToFile.AutoExpPDFFilename, NewFilePath)
                End If
                ' If(NewFilePath, …) reports the moved path when a move happened, and otherwise
                ' the path where the PDF was created.
                ToastOrders($"自动导出PDF:{If(NewFilePath, DORVOLIO.ClassExpToFile.AutoExpPDFFilename)}", AlertType.Info)
            Catch ex As Exception
                ToastOrders($"自动导出PDF出错:{ex.Message}", AlertType.Error)
            End Try

            ' A separate Try lets the Excel export run even after a PDF error, and each toast
            ' names the step that failed.
            Try
                _销售._classOrdersORM.单据详单(OrderID, 0)
                Dim ss = _销售._classOrdersORM.Excel输出(prefix, 0)
                ' Reset so the PDF's moved path is not reported as the Excel path when no Excel
                ' file is moved.
                NewFilePath = Nothing
                If (Not String.IsNullOrEmpty(ss)) AndAlso B_文件夹存在 Then
                    FileNewName = $"{客户名称}_{Path.GetFileName(ss)}"
                    NewFilePath = Path.Combine(_销售._公共.appSetting.AfterCheckoutExportPath, FileNewName)
                    If File.Exists(NewFilePath) Then File.Delete(NewFilePath)
                    File.Move(ss, Path.Combine(_销售._公共.appSetting.AfterCheckoutExportPath, NewFilePath))
                End If
                ToastOrders($"自动导出Excel:{If(NewFilePath, ss)}", AlertType.Info)
            Catch ex As Exception
                ToastOrders($"自动导出Excel出错{ex.Message}", AlertType.Error)
            End Try

            ' Reached after both Try blocks, so an export error does not leave the flag set.
            PublicReportAutoExpPDF = False
        End If
    End Sub

    ''' <summary>
    ''' An unparsable ID is queried as 0. Unless the status is 已结账, 被注销 or 未开单, the host is asked to
    ''' save the order before the mail form opens with the raw text box value.
    ''' </summary>
    Friend Sub 单据用邮件发送XML()
        Dim orderIdValue As Integer = 0
        Integer.TryParse(_销售.OrderIDTextBox.Text, orderIdValue)
        Dim OrderStatus3 As String = $"SELECT   Status  FROM   Orders  WHERE ([OrderID] = {orderIdValue})"
        Dim ConfirmationStatus3 As String = SQL_quiry1(OrderStatus3, True, False)
        If ConfirmationStatus3 <> "已结账" And ConfirmationStatus3 <> "被注销" And ConfirmationStatus3 <> "未开单" Then
            RaiseEvent Event执行(销售Handler.保存单据, "单据用邮件发送XML,保存单据")
        End If
        FormSentMail.Show()
        FormSentMail.expXml2Email(_销售.OrderIDTextBox.Text)
    End Sub

    ''' <summary>
    ''' Uses the same status check and save request as 单据用邮件发送XML, then hands company settings to
    ''' 意大利导出XML. The Desktop XML folder is revealed only if it exists.
    ''' </summary>
    Friend Sub 导出XML文件()
        Dim orderIdValue As Integer = 0
        Integer.TryParse(_销售.OrderIDTextBox.Text, orderIdValue)
        Dim OrderStatus3 As String = "SELECT   Status  FROM   Orders  WHERE ([OrderID] = " & orderIdValue.ToString() & ")"
        Dim ConfirmationStatus3 As String = SQL_quiry1(OrderStatus3, True, False)
        If ConfirmationStatus3 <> "已结账" And ConfirmationStatus3 <> "被注销" And ConfirmationStatus3 <> "未开单" Then
            RaiseEvent Event执行(销售Handler.保存单据, "导出XML文件,保存单据")
        End If
        ' The array is read by position, so inserting or reordering a field shifts every later
        ' value. Several entries are upper-cased.
        Dim MeInfoStr As String() = {My.Settings.CompanyName, My.Settings.TaxNo, My.Settings.TaxNumberAtt.ToUpper, My.Settings.Adress, My.Settings.PostalCode, My.Settings.City.ToUpper, My.Settings.Region.ToUpper, My.Settings.Country.ToUpper, My.Settings.MyPEC, My.Settings.MyEmail, My.Settings.MyIdCodice, My.Settings.TaxNo2}
        Dim XML名称 As String = DORVOLIO.ClassExpToFile.意大利导出XML(_销售.OrderIDTextBox.Text, ConPublic.ConnectionString, My.Settings.MyTaxCalcForce2Dits, MeInfoStr)
        If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\XML") Then DORVOLIO.FileExtensions.Locatefile(My.Computer.FileSystem.SpecialDirectories.Desktop & "\XML\")
    End Sub

    ''' <summary>
    ''' Convert.ToInt32 throws on empty or non-numeric Label_CID text. The empty Catch then skips
    ''' showing the form.
    ''' </summary>
    Friend Sub 客户地址单(ByVal sender As Object, ByVal e As EventArgs)
        Try
            FormPrintAdress.CustomerID = Convert.ToInt32(_销售.Label_CID.Text)
            FormPrintAdress.Show()
        Catch ex2 As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With CashCom equal to "USB" nothing happens here. Any other value opens the drawer through
    ''' the ticket form.
    ''' </summary>
    Friend Sub 开钱箱()
        If My.Settings.CashCom <> "USB" Then
            FormTicketLPT.Open_CashDrawer()
        End If
    End Sub

    ''' <summary>
    ''' When the payment goes to the debt list and OrderReturnToXX2 is set, nothing is shown.
    ''' Otherwise the change is right-aligned to 30 characters with the default currency, echoed on
    ''' screen and sent to the customer display. Exceptions never reach the caller.
    ''' </summary>
    Friend Sub 屏幕和客显找钱信息(pay_info As DORVOLIO.Model.Pay.Pay_Information)
        Try
            Dim 找钱的文字 As String = multi_leng_str.change_txt
            If pay_info.存入欠款列表 And My.Settings.OrderReturnToXX2 Then
            Else
                RaiseEvent Event屏幕回显信息(vbNewLine & 找钱的文字 & vbNewLine & FormatNumber_SaleDiamelBits(pay_info.找钱).ToString.PadLeft(30) & " " & My.Settings.Sys_Default_Currency, False)
                外设.客户显示屏(DORVOLIO.Enums.客显信息.找零, {FormatNumber_SaleDiamelBits(pay_info.找钱)})
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' SplitOrdersBySupOrder_ID is reset to 0 first, so an unasked or cancelled prompt leaves it at
    ''' 0. On 确定 the method records the order, closes and reshows FormSplitOrdersBySup, and sets
    ''' Load_Alb_ID in between.
    ''' </summary>
    Friend Sub 按供应商分单输出(OrderID As Int32, Status As Int32, AlbaranID As String, ForceAsk As Boolean)
        SplitOrdersBySupOrder_ID = 0
        If My.Settings.AskSplitOrdersBySup OrElse ForceAsk Then
            If MsgBoxDS2("按供应商分单输出Excel文件？", "", "", "确定", "取消", "") = 对话框结果.确定 Then
                SplitOrdersBySupOrder_ID = OrderID
                ' OrderID was just stored. The save happens only in the else branch and only for
                ' Status 0.
                If Status <> 0 Then
                Else
                    If Status = 0 Then RaiseEvent Event执行(销售Handler.保存单据, "按供应商分单输出Excel,保存单据")
                    SplitOrdersBySupOrder_ID = OrderID
                End If
                FormSplitOrdersBySup.Close()
                Try
                    ' An empty AlbaranID gives 0. Non-numeric text throws in Convert.ToInt32 and
                    ' the Catch also gives 0, e.g. "A12" yields 0.
                    Load_Alb_ID = If(AlbaranID.Length > 0, Convert.ToInt32(AlbaranID), 0)
                Catch ex As Exception
                    Load_Alb_ID = 0
                End Try
                FormSplitOrdersBySup.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each field is copied from the order's JSON inside its own Try, so a failing read leaves that
    ''' field "". The phone number is the lookup key. An existing customer can be adopted, and
    ''' otherwise a row is inserted and then found again by phone. Adoption is passed to the host
    ''' through 设定客户编号.
    ''' </summary>
    Friend Sub 单据备注JSON生成新客户(OrderID As Int32)
        Try
            Dim cCompany As String = ""
            Dim cName As String = ""
            Dim cTaxNo As String = ""
            Dim cPhone As String = ""
            Dim cAdress As String = ""
            Dim cPostcode As String = ""
            Dim cCity As String = ""
            Dim cRegion As String = ""
            Dim dat = GetOrdersfjson(OrderID)
            If Not dat Is Nothing Then
                Try : cCompany = If(dat.cCompany, "") : Catch : End Try
                Try : cName = If(dat.cName, "") : Catch : End Try
                Try : cTaxNo = If(dat.cTaxNo, "") : Catch : End Try
                Try : cPhone = If(dat.cPhone, "") : Catch : End Try
                Try : cAdress = If(dat.cAdress, "") : Catch : End Try
                Try : cPostcode = If(dat.cPostcode, "") : Catch : End Try
                Try : cCity = If(dat.cCity, "") : Catch : End Try
                Try : cRegion = If(dat.cRegion, "") : Catch : End Try
                SetOrdersfjson(dat, OrderID)
            End If
            ' Without a phone number nothing is looked up or inserted.
            If cPhone.Length > 0 Then
                Dim loc_s661 As String = Convert.ToString(_销售._state.fsql.Ado.ExecuteScalar("SELECT  Top 1 CustomerID FROM  Customers WHERE   (Phone = @Phone)", New With {.Phone = cPhone}))
                ' When no row matches, ExecuteScalar returns Nothing and Convert.ToString turns it
                ' into "". IsNumeric rejects that, which leads to the insert branch.
                If IsNumeric(loc_s661) Then
                    ' Only Yes adopts the ID. No and Cancel both leave the current customer.
                    If MsgBox("通过电话号码查询到已经存在这个客户的记录,确认使用已经存在的资料按确认!" & "   -  客户编号: " & loc_s661, MsgBoxStyle.YesNoCancel) = vbYes Then
                        RaiseEvent Event执行(销售Handler.设定客户编号, loc_s661)
                    End If
                Else
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("No indagar en el registro del cliente, es añadir la información")
                    Else
                        MsgBox("没有查询到这个客户的记录，正在添加资料")
                    End If
                    Try
                        Dim cliente As String = "INSERT INTO [Customers] ([CompanyName] ,[ContactName]  ,[TaxNumber] ,[Address] ,[City] ,[Region]  ,[PostalCode]  ,[Phone] ) VALUES(@CompanyName,@ContactName,@TaxNumber,@Address,@City,@Region,@PostalCode,@Phone)"
                        _销售._state.fsql.Ado.ExecuteNonQuery(cliente, New With {.CompanyName = cCompany, .ContactName = cName, .TaxNumber = cTaxNo, .Address = cAdress, .City = cCity, .Region = cRegion, .PostalCode = cPostcode, .Phone = cPhone})
                        ' The insert returns no ID, so the new customer is looked up again by the
                        ' same phone number.
                        loc_s661 = Convert.ToString(_销售._state.fsql.Ado.ExecuteScalar("SELECT  Top 1 CustomerID FROM  Customers WHERE   (Phone = @Phone)", New With {.Phone = cPhone}))
                        If IsNumeric(loc_s661) Then
                            If MsgBox("设置客户为本次添加的客户吗?" & "  -  客户编号: " & loc_s661, MsgBoxStyle.YesNoCancel) = vbYes Then
                                RaiseEvent Event执行(销售Handler.设定客户编号, loc_s661)
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            Else
                MsgBox("ERROR", MsgBoxStyle.Information, "客户资料查询出错")
            End If
        Catch
            If My.Settings.Language = "es-ES" Then
                MsgBox("查询客户资料出错")
            Else
                MsgBox("查询客户资料出错")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The check is lazy and runs on hover, only while the first child shows the placeholder or
    ''' 检查中…. A found file enables the item and stores its path in Tag. A missing file gets the
    ''' (文件不存在) suffix, and neither of these results matches the condition, so the query is not
    ''' repeated.
    ''' </summary>
    Friend Sub Menu关联文件_MouseHover(sender As Object, e As EventArgs)
        Dim itm = CType(sender, ToolStripMenuItem)
        Dim child = itm.DropDownItems(0)
        If (child.Text = "导入来源(无)" OrElse child.Text = "检查中...") AndAlso Not child.Text.EndsWith("(文件不存在)") Then
            child.Text = "检查中..."
            ' DoEvents repaints the menu so that 检查中… appears before the blocking query.
            Application.DoEvents()
            ' The item stays disabled unless the file is found below.
            child.Enabled = False
            Dim ORid = _销售.OrderIDTextBox.Text
            Dim orderIdValue As Integer = 0
            Integer.TryParse(ORid, orderIdValue)
            Dim file_path = SQL_quiry1("SELECT dbo.fn_parsejson(fjson, N'sourceFile') FROM [Orders] WHERE  datalength(fjson)>0 and OrderID =" + orderIdValue.ToString(), False)
            If file_path.Length > 0 AndAlso File.Exists(file_path) Then
                child.Enabled = True
                child.Tag = file_path
                child.Text = System.IO.Path.GetFileName(file_path)
            ElseIf file_path.Length > 0 Then
                child.Text = file_path + "(文件不存在)"
            Else
                child.Text = "导入来源(无)"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the Tag set by the hover check. Any failure from Process.Start, including an empty Tag,
    ''' is shown in a message box.
    ''' </summary>
    Friend Sub Menu打开来源(sender As Object, e As EventArgs)
        Try
            Process.Start(sender.Tag)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class

''' <summary>
''' The tax type and OrdersValeNoDevulveEfectivo are read from settings when an instance is built.
''' Later changes to those settings do not reach an existing instance.
''' </summary>
Public Class 销售静态变量
    Shared instance As 销售静态变量
    Shared ReadOnly padlock As New Object()

    Friend paid As Boolean = False
    Friend id_from_nemu As String
    Friend id_from_Customer As Int32 = 1
    Friend AttcTax As Boolean = False
    Friend Tax_Type As Int32 = My.Settings.DefaultTaxType
    Friend BarcodeFinished As String = ""
    Friend dto_customer As Int32 = 0
    Friend PriceType As Int32 = 1
    Friend OrdersValeNoDevulveEfectivo As Boolean = My.Settings.OrdersValeNoDevulveEfectivo
    Friend 不带星号产品合计 As Decimal
    Friend 总合计 As Decimal = 0
    Friend 总折扣 As Decimal = 0
    Friend EDG1 As Int32 = 0
    Friend EDInc1 As Boolean = 0
    Friend 推销员折后合计 As Decimal = 0
    Friend DG As String = "0"
    Friend PID20130301 As Int32

    ''' <summary>
    ''' The lock stops concurrent first calls from building two instances. Every caller of Create
    ''' shares one object and its fields.
    ''' </summary>
    Public Shared Function Create() As 销售静态变量
        SyncLock padlock
            If instance Is Nothing Then instance = New 销售静态变量
        End SyncLock
        Return instance
    End Function
End Class

''' <summary>
''' Holds the two objects that 开单工具's constructor copies into its properties.
''' </summary>
Public Class 销售Optons
    Public Property 销售 As 销售
    Public Property 静态 As 销售静态变量
End Class
End Namespace
