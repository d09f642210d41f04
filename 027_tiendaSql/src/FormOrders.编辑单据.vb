' Reopens an existing sales ticket for editing and assigns sequential document numbers to it. Each
' number generator sends one SQL batch that sets the column to the table maximum plus one only
' when the order has none yet, then reads the stored value back, so calling it again returns the
' same number. Editing branches on order status: a pending order (index 6), a closed ticket
' ("已结账", which needs the DelDB authority), or a cancelled or not-issued ticket. Closed tickets
' are reversed through a fixed sequence of 编辑_ helpers, then saved by SaveOrders with status index
' 0 and Final "0". The limited mode runs the same reversal after changing only the customer, then
' closes, prints and post-processes the ticket again straight away.
Imports DORVOLIO.Model
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services.Models.WinForm
Imports tienda_Sql.Views.User_Select
Imports DORVOLIO.vb
Imports Microsoft.Reporting.WinForms
Imports System.IO.File
Imports tienda_Sql.打印
Imports System.Drawing.Printing
Imports Magicodes.IE.Core
Imports MiniProgramApi.Model.Requests
Imports MiniProgramApi.Model.Requests.CouponRequests
Imports DORVOLIO.Enums
Imports tienda_Sql.安全密码


Namespace tienda_Sql
Partial Class FormOrders
    Inherits System.Windows.Forms.Form

#Region "控件变量"

#End Region

#Region "属性窗体"



    ''' <summary>
    ''' Shared state read by every method here: _销售 supplies the database handle fsql, the logger
    ''' _log and the flags (IsEdit, 不验证重复, print_ok, re_tax) that steer SaveOrders and printing.
    ''' </summary>
    Private WithEvents _销售 As 销售
    Private WithEvents _单据合计处理 As 单据合计处理

    ''' <summary>
    ''' Gives the order a FacturaID3 number if it has none and shows it in LabelFac3. The remark
    ''' text is inserted into the log entry. Example: the highest FacturaID3 is 41 and this order
    ''' has 0, so the batch stores 42 and returns "42". The label held "0", so it becomes 42, a log
    ''' entry is written, and the typed update stores 42 again.
    ''' </summary>
    Private Sub 生成发票序列3(sqlstr2 As String, Optional remark As String = "")
        Try
            ' The guard on 0 or NULL keeps an existing number, so the trailing SELECT returns the
            ' order's current value and no new number is used up.
            Dim a1 = _销售._state.fsql.Ado.ExecuteScalar("UPDATE Orders Set  [FacturaID3] = (Select  max(isnull(FacturaID3,0))+1 FROM [Orders]) WHERE  OrderID=" & Convert.ToInt32(OrderIDTextBox.Text) & " And ([FacturaID3]=0 Or [FacturaID3] Is null);Select FacturaID3 from Orders where OrderID=" & Convert.ToInt32(OrderIDTextBox.Text)).ToString
            ' If the number is unchanged, the method writes no log entry and makes no second
            ' update.
            If a1 = LabelFac3.Text Then Exit Sub
            LabelFac3.Text = a1
            ' An empty scalar string falls back to "1", and that is the value the update below
            ' then stores.
            If LabelFac3.Text.Length = 0 Then LabelFac3.Text = "1"
            _销售._log.sale(CInt(OrderIDTextBox.Text), String.Format("{0}", PCNameAndUid()) & String.Format(" 4.{0}设置票号 F3_", remark) & LabelFac3.Text, Convert.ToDecimal(SubtotalLabel1.Text))
            ' Writes the label value back by OrderID. It matches what the batch stored unless the
            ' "1" fallback was applied.
            _销售._state.fsql.Update(Of OrdersLite) _
                    .Set(Function(a) a.FacturaID3 = Convert.ToInt32(LabelFac3.Text)) _
                    .Where(Function(a) a.OrderID = Convert.ToInt32(OrderIDTextBox.Text)) _
                    .ExecuteAffrows
        Catch ex As Exception
            ' Any failure, including a null scalar whose ToString throws, is reported and the
            ' label keeps its number.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Venta")
        End Try
    End Sub


    ''' <summary>
    ''' Works like the FacturaID3 generator but for AlbaranID. It logs only when the number changed
    ''' and makes no second update.
    ''' </summary>
    Private Sub 生成订单号(sqlstr2 As String)
        Try
            Dim a2 = _销售._state.fsql.Ado.ExecuteScalar("UPDATE Orders Set  [AlbaranID] = (Select  max(isnull(AlbaranID,0))+1 FROM [Orders] a) WHERE  OrderID=" & Convert.ToInt32(OrderIDTextBox.Text) & " And ([AlbaranID]=0 Or [AlbaranID] Is null);Select AlbaranID from Orders where OrderID=" & Convert.ToInt32(OrderIDTextBox.Text)).ToString
            If a2 <> AlbaranIDTextBox.Text Then
                AlbaranIDTextBox.Text = a2
                If AlbaranIDTextBox.Text.Length = 0 Then AlbaranIDTextBox.Text = "1"
                _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}4.设置票号 A_", PCNameAndUid()) & AlbaranIDTextBox.Text, Convert.ToDecimal(SubtotalLabel1.Text))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Venta")
        End Try
        ' Runs outside the try, so the ALB tax recomputation happens even if number generation
        ' failed.
        If My.Settings.CheckBoxTaxDetailsAlb Then
            ' re_tax is raised only for the length of the tax call and lowered afterwards.
            _销售.re_tax = True
            _单据合计处理.计算税率接口("小票ALB打印税率")
            _销售.re_tax = False
        End If
    End Sub
#End Region

#Region "编辑订单"
    ''' <summary>
    ''' The status text is captured first. 编辑_是否订单 handles index-6 orders completely and returns
    ''' True so the method exits. Otherwise its state is untouched and the closed, cancelled and
    ''' no-permission checks follow.
    ''' </summary>
    Private Sub 编辑单据()
        Dim s As String = TextBoxStatus.Text
        If 编辑_是否订单() Then Exit Sub

        ' A closed ticket needs the DelDB authority, and 编辑_后续付款 refuses tickets that have a
        ' logged later payment.
        If AuthoritysOld.DelDB AndAlso s = "已结账" Then
            If 编辑_后续付款() Then Exit Sub

            Dim strMsg As String = "你确定编辑这张单据吗？"
            Dim strTitle As String = "编辑单据"
            If My.Settings.Language = "es-ES" Then
                strMsg = "Seguro modificar este ticket？"
                strTitle = "Modificar ticket"
            End If

            If MsgBox(strMsg, vbYesNo, strTitle) = vbYes Then
                _销售.IsEdit = True

                Try
                    ' This repeats the outer status condition and is always true here.
                    If s = "已结账" Then
                        _销售.不验证重复 = True

                        Dim ShipAddress As String = ShipAddressTextBox.Text
                        Dim SubTotal1 As Decimal = 0
                        Dim sColumnDate = OrderDateLabel1.Text
                        Try
                            SubTotal1 = Convert.ToDecimal(SubtotalLabel1.Text)
                            ' The subtotal is negated so the logs record a reversal. Example:
                            ' "25.50" is logged as -25.50. If parsing fails, 0 is logged.
                            SubTotal1 = -SubTotal1
                        Catch ex As Exception
                        End Try
                        Dim xSubTotal1 = SubTotal1
                        _销售._log.sale_Syslog(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}编辑", PCNameAndUid()), xSubTotal1)
                        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}编辑", PCNameAndUid()), xSubTotal1)
                        编辑_销售员提成存入_取消()
                        编辑_销售登记表存入_取消()

                        编辑_客户流水记录(xSubTotal1)
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Venta")
                End Try
                ' Runs after the try, so the ticket is reopened (status index 0, Final "0", pay
                ' mode cleared) even if the logging steps threw.
                StatusComboBox.SelectedIndex = 0
                TextBoxStatus.Text = StatusComboBox.Text
                _销售._orders.Final = "0"
                TextBoxPayMode.Text = ""

                替换经手人()
                编辑_客户消费统计以及远程Punto消费统计()
                编辑_退回库存()
                编辑_代金券处理()
                编辑_退回成品()
                编辑_Punto处理()
                编辑_注销采购计划单()

                ' The reversal helpers above run in this fixed order before the reopened ticket is
                ' saved.
                SaveOrders("编辑已结账单据,保存单据", False, Nothing)
            End If
        Else
            ' Reached when DelDB is missing or the status is not closed. Only cancelled or
            ' not-issued tickets with DelDB go to their own editor; every other case gets the
            ' no-permission path.
            If AuthoritysOld.DelDB AndAlso (TextBoxStatus.Text = "被注销" OrElse TextBoxStatus.Text = "未开单") Then
                If 编辑_被注销_未开单() Then Exit Sub
            Else
                编辑_无权限()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True and shows a localized toast while a grid cell is still being edited. Callers
    ''' exit on True.
    ''' </summary>
    Public Function 是否正在编辑单元格()
        If _销售.EditIng Then
            If My.Settings.Language = "es-ES" Then
                Me.ToastError("Por favor,finalizar de la entrada de datos")
            Else
                Me.ToastError("请完成数据输入")
            End If
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Edits only the customer of a ticket whose status index is 2, and only when
    ''' EnableOrdersEditModelLite is on. It then reverses, saves, closes, prints and post-processes
    ''' the ticket in one pass.
    ''' </summary>
    Private Sub 编辑单据_限制模式_只能改客户()
        If 是否正在编辑单元格() Then Exit Sub
        If Not Me._销售._公共.appSetting.EnableOrdersEditModelLite OrElse StatusComboBox.SelectedIndex <> 2 Then
            Me.ToastError("不符合便捷编辑条件")
            Exit Sub
        End If

        If 编辑_后续付款() Then Exit Sub

        Try
            Me.Toast("选择新的客户")
            ' A customer is taken only when the dialog returns Yes. Any other result keeps the
            ' current customer and the method continues.
            If FormCustomer.ShowDialog = Windows.Forms.DialogResult.Yes Then
                _静态.id_from_Customer = FormCustomer.id_from_Customer_list
                ' A change in AttcTax or Tax_Type aborts before anything is logged or saved,
                ' because totals would need recomputing under a different tax scheme.
                If _静态.AttcTax <> FormCustomer.AttcTax OrElse _静态.Tax_Type <> FormCustomer.Tax_Type Then
                    Me.ToastError("税收机制不一致,无法使用便捷编辑功能. 请使用管理员权限进行编辑单据.")
                    FormCustomer.Dispose()
                    Exit Sub
                End If
                _静态.AttcTax = FormCustomer.AttcTax
                _静态.Tax_Type = FormCustomer.Tax_Type
                VIPID = FormCustomer.VIPID
                ' A zero id means no row was really chosen. The prompt is shown, but the flow goes
                ' on with the previous customer.
                If Convert.ToDecimal(FormCustomer.id_from_Customer_list) <> 0 Then
                    Label_CID.Text = _静态.id_from_Customer.ToString
                Else
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("porfavor,selecion cliente por doble clic o pulse entro")
                    Else
                        MsgBox("请双击或者按回车选择客户")
                    End If
                End If
            End If
            FormCustomer.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        _销售.IsEdit = True
        CheckBoxFac.Checked = True

        Try
            _销售.不验证重复 = True
            Dim ShipAddress As String = ShipAddressTextBox.Text
            Dim SubTotal1 As Decimal = 0
            Dim sColumnDate = OrderDateLabel1.Text
            Try
                SubTotal1 = Convert.ToDecimal(SubtotalLabel1.Text)
                SubTotal1 = -SubTotal1
            Catch ex As Exception
            End Try
            Dim xSubTotal1 = SubTotal1

            ' This reversal matches 编辑单据, tagged "便捷编辑" in the logs.
            _销售._log.sale_Syslog(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}便捷编辑", PCNameAndUid()), xSubTotal1)
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}便捷编辑", PCNameAndUid()), xSubTotal1)
            编辑_销售员提成存入_取消()
            编辑_销售登记表存入_取消()
            编辑_客户流水记录(xSubTotal1)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Venta")
        End Try

        替换经手人()
        编辑_客户消费统计以及远程Punto消费统计()
        编辑_退回库存()
        编辑_代金券处理()
        编辑_退回成品()
        编辑_Punto处理()
        编辑_注销采购计划单()


        ' The first save stores the reopened ticket. The steps below close it again.
        SaveOrders("编辑已结账单据,保存单据", False, Nothing)


        ' The form stays disabled during reclosing. The payment record treats the full subtotal as
        ' received.
        Me.Enabled = False
        Dim CID As Integer = CInt(OrderIDTextBox.Text)
        Dim pay_infor As Pay_Information = New Pay_Information
        pay_infor.单据金额 = Convert.ToDecimal(SubtotalLabel1.Text)
        pay_infor.实收 = pay_infor.单据金额

        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()} 便捷编辑_重新结账 ", Convert.ToDecimal(SubtotalLabel1.Text))

        _销售.付款打印完成 = False
        非管理员改变单子结账日期为当天()
        Try
            ' print_ok1 is set before the save and print steps. The post-payment work below runs
            ' only if both print flags are still true afterwards.
            _销售.print_ok1 = True
            设定发票号码(Nothing)
            备注金额转换()
            结账进度条()
            SaveOrders("付款窗口关闭，设置票号,打印进程,保存单据", True, Nothing)
            结账进度条()

            Application.DoEvents()
            '需要在打印完成后才进行
            If _销售.print_ok AndAlso _销售.print_ok1 Then
                客户消费数据处理(pay_infor)
                使用优惠券(CouponID, CID, pay_infor.单据金额)
                采购计划单()
                库存处理()
            Else
                ' On a failed print or save, the method re-enables the form and returns without
                ' the totals, mail, export and commission steps.
                Me.Enabled = True
                _销售.付款打印完成 = True

                Exit Sub
            End If

            Me.Enabled = False
            打印票据(Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Venta")
        End Try
        ' Runs after the try, so totals are recomputed even when printing threw.
        _单据合计处理.计算合计接口("付款后设置票号并打印", True)

        单据用邮件发送()
        结账后自动导出()
        推销员折扣Base提成()
        Me.Enabled = True
        _销售.付款打印完成 = True
        ' IsEdit is cleared only on this full path.
        _销售.IsEdit = False
    End Sub

    ''' <summary>
    ''' Returns True only for status index 6 when the user confirms, after reopening and saving the
    ''' order. Declining, or any other status, returns False so the caller goes on.
    ''' </summary>
    Private Function 编辑_是否订单() As Boolean


        If StatusComboBox.SelectedIndex = 6 Then
            Dim strMsg As String = "你确定编辑这张订单吗？ 如果编辑完成后要做成订单,请点击 选项 订货单"
            Dim strTitle As String = "编辑单据"
            If My.Settings.Language = "es-ES" Then
                strMsg = "Seguro modificar este Pedido？"
                strTitle = "Modificar ticket"
            End If

            If MsgBox(strMsg, vbYesNo, strTitle) = vbYes Then
                _销售.IsEdit = True
                ' Changing the employee is offered only when EditOrdersNoModifySaler is off and
                ' the ticket's employee differs from the current user.
                If Not My.Settings.EditOrdersNoModifySaler Then
                    If LabelLabelEmployeeID.Text <> 当前用户.EmployeeID Then
                        '替换经手人
                        strMsg = "替换经手人吗？"
                        strTitle = "编辑单据"
                        If My.Settings.Language = "es-ES" Then
                            strMsg = "modificar employee de ticket？"
                            strTitle = "Modificar ticket"
                        End If

                        If MsgBox(strMsg, vbYesNo, strTitle) = vbYes Then
                            LabelLabelEmployeeID.Text = 当前用户.EmployeeID.ToString
                            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}替换经手人 :  ", PCNameAndUid()) & 当前用户.EmployeeID)
                        End If
                    End If
                End If
                ' Logging failures here are ignored and do not stop the reopen.
                Try
                    Dim SubTotal1 As Decimal = Convert.ToDecimal(SubtotalLabel1.Text)
                    _销售._log.sale_Syslog(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}编辑订单", PCNameAndUid()), SubTotal1)
                    _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), String.Format("{0}编辑订单", PCNameAndUid()), SubTotal1)
                Catch ex As Exception

                End Try
                _销售.不验证重复 = True
                StatusComboBox.SelectedIndex = 0
                TextBoxStatus.Text = StatusComboBox.Text
                _销售._orders.Final = "0"
                SaveOrders("编辑订货单,保存单据", False, Nothing)
                Return True
            End If
        End If

        Return False
    End Function


    ''' <summary>
    ''' Returns True, which blocks editing, when both customer-log settings are on and Sys_log_All
    ''' has an entry for this order marked as a later payment. Any query or conversion error is also
    ''' treated as a block. With either setting off, it always returns False.
    ''' </summary>
    Private Function 编辑_后续付款() As Boolean


        If My.Settings.CusLogEnable Then
            If My.Settings.CusLogModiDelOldLog Then
                Try
                    Dim Sqlstr = SQL_quiry1($"SELECT top 1 ID  FROM  Sys_log_All  where [Employye] like '%后续付款%' and OrderID ={Convert.ToInt32(OrderIDTextBox.Text)}", True, False)
                    ' An empty result means no such entry exists, so editing may proceed.
                    If Sqlstr.Length > 0 Then
                        If CInt(Sqlstr) > 0 Then
                            MsgBox("该单据做过后续付款，不能编辑。" & vbCrLf & "需要进一步操作请联系中讯科技客服" & vbCrLf & " (+34) 910000001 / 600000001 / 600000002  " & vbCrLf & "微 信" & vbCrLf & "  m910000001", vbExclamation, "编辑操作")
                            Return True
                        End If
                    End If

                Catch ex As Exception
                    MsgBox("该单据做过后续付款，不能编辑。" & vbCrLf & "需要进一步操作请联系中讯科技客服" & vbCrLf & " (+34) 910000001 / 600000001 / 600000002  " & vbCrLf & "微 信" & vbCrLf & "  m910000001", vbExclamation, "编辑操作")
                    Return True
                End Try
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Always returns False. When CusLogModiDelOldLog is on, it finds this order's existing cus_log
    ''' rows, zeroes their amounts and opens FormCusLog2 for the customer. Otherwise it appends a
    ''' reversing entry and, if money was received, a refund entry.
    ''' </summary>
    Private Function 编辑_客户流水记录(SubTotal1 As Decimal) As Boolean


        If My.Settings.CusLogEnable Then

            If My.Settings.CusLogModiDelOldLog Then
                Try
                    Dim Sqlstr As String
                    Sqlstr = "select Employye from cus_log where  (Employye LIKE '%单据编号:%') AND CID=" & Convert.ToInt32(Label_CID.Text) & " and (Employye LIKE '%流水号" & Convert.ToInt32(OrderIDTextBox.Text) & "%')"
                    _orderFrom.CusLogModiDelOldLogNo = SQL_quiry1(Sqlstr, False, False)
                    ' Keeps only the text after the "单据编号:" marker. Example: "... 单据编号:A17"
                    ' becomes "A17".
                    Dim iii = _orderFrom.CusLogModiDelOldLogNo.IndexOf("单据编号:") + "单据编号:".Length
                    _orderFrom.CusLogModiDelOldLogNo = _orderFrom.CusLogModiDelOldLogNo.Substring(iii, _orderFrom.CusLogModiDelOldLogNo.Length - iii)

                    Sqlstr = "select ID from cus_log where  (Employye LIKE '%单据编号:%') AND CID=" & Convert.ToInt32(Label_CID.Text) & " and (Employye LIKE '%流水号" & Convert.ToInt32(OrderIDTextBox.Text) & "%')"
                    _orderFrom.CusLogModiDelOldLogID = Convert.ToInt32(SQL_quiry1(Sqlstr, False, False))

                    ' If no payment row is found (the ID does not convert), a negative refund
                    ' entry for the received amount is written instead.
                    Try
                        Sqlstr = "select ID from cus_log where  (Employye LIKE '%款 (流水号%') AND CID=" & Convert.ToInt32(Label_CID.Text) & " and (Employye LIKE '%流水号" & Convert.ToInt32(OrderIDTextBox.Text) & "%')"
                        _orderFrom.CusLogModiDelOldLogPayID = Convert.ToInt32(SQL_quiry1(Sqlstr, False, False))
                    Catch ex As Exception
                        Dim ReceivdTextBox1 As Decimal = 0
                        Try
                            If ReceivdTextBox.Text.Length > 0 Then ReceivdTextBox1 = Convert.ToDecimal(ReceivdTextBox.Text)
                        Catch ex1 As Exception
                        End Try
                        If ReceivdTextBox1 <> 0 Then
                            ' The spaces pad the entry to the width of the "[machine]uid" prefix,
                            ' so it lines up with prefixed entries.
                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), "".PadLeft(("[" + Environment.MachineName + "]" + 当前用户.UidPublic).Length, " "c) & " 编辑退款 (流水号" & OrderIDTextBox.Text & ")", -ReceivdTextBox1)
                        End If
                    End Try

                    Sqlstr = "select ID from cus_log where  CID=" & Convert.ToInt32(Label_CID.Text) & " and (Employye LIKE '% 付款单 (单号：" & Convert.ToInt32(OrderIDTextBox.Text) & "%')"
                    _orderFrom.CusLogModiDelOldLogPayDelayID = Convert.ToInt32(SQL_quiry1(Sqlstr, False, False))
                Catch ex As Exception

                End Try

                ' The old rows are kept but set to SubTotal 0, so they no longer count in the
                ' customer's balance.
                Try
                    Dim Sqlstr As String
                    Sqlstr = "Update cus_log set SubTotal=0  where ID=" & _orderFrom.CusLogModiDelOldLogID
                    SQL_quiry1(Sqlstr, False, False)

                    Sqlstr = "Update cus_log set SubTotal=0  where ID=" & _orderFrom.CusLogModiDelOldLogPayID
                    SQL_quiry1(Sqlstr, False, False)

                    Sqlstr = "Update cus_log set SubTotal=0  where ID=" & _orderFrom.CusLogModiDelOldLogPayDelayID
                    SQL_quiry1(Sqlstr, False, False)
                Catch ex As Exception

                End Try

                Try
                    FormCusLog2.cid = Convert.ToInt32(Label_CID.Text)
                    FormCusLog2.Show()
                Catch ex As Exception

                End Try

                全局调试.Log("单据编号 CusLogModiDelOldLogNo:          " & _orderFrom.CusLogModiDelOldLogNo)
                全局调试.Log("单据号 CusLogModiDelOldLogID:            " & _orderFrom.CusLogModiDelOldLogID)
                全局调试.Log("付款号 CusLogModiDelOldLogPayID:         " & _orderFrom.CusLogModiDelOldLogPayID)
                全局调试.Log("付款单号 CusLogModiDelOldLogPayDelayID:  " & _orderFrom.CusLogModiDelOldLogPayDelayID)
            Else
                ' SubTotal1 arrives already negated from the callers, so this entry reverses the
                ' original sale.
                _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), $"{PCNameAndUid()}编辑 (流水号" & OrderIDTextBox.Text & ")", SubTotal1)
                Dim ReceivdTextBox1 As Decimal = 0
                Try
                    If ReceivdTextBox.Text.Length > 0 Then ReceivdTextBox1 = Convert.ToDecimal(ReceivdTextBox.Text)
                Catch ex As Exception
                End Try
                If ReceivdTextBox1 <> 0 Then
                    _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), "".PadLeft(("[" + Environment.MachineName + "]" + 当前用户.UidPublic).Length, " "c) & " 编辑退款 (流水号" & OrderIDTextBox.Text & ")", -ReceivdTextBox1)
                End If
            End If
        End If
        Return False
    End Function



    ''' <summary>
    ''' Returns True only when EnableEditOrderLogoff is off, after showing the localized message.
    ''' Otherwise it returns False whether or not the user confirms.
    ''' </summary>
    Private Function 编辑_被注销_未开单() As Boolean
        If Not My.Settings.EnableEditOrderLogoff Then
            If My.Settings.Language = "es-ES" Then
                _销售.msg1 = "Por favor, use la autoridad para editar ticket formato de 'Borrado/Cancelar' a los usuarios durante la sesión sobre el funcionamiento del sistema"
                _销售.msg2 = "Modificar ticket"
            Else
                _销售.msg1 = "没有编辑【被注销/未开单】类型单据的权限，" & vbCrLf & "请在【设置/销售/录单】里开启相应权限"
                _销售.msg2 = "编辑单据"
            End If

            MsgBox(_销售.msg1, vbInformation, _销售.msg2)

            Return True
        End If
        Dim strMsg As String = "你确定编辑这张单据吗？"
        Dim strTitle As String = "编辑单据"
        If My.Settings.Language = "es-ES" Then
            strMsg = "Seguro modificar este ticket？"
            strTitle = "Modificar ticket"
        End If

        If MsgBox(strMsg, vbYesNo, strTitle) = vbYes Then
            _销售.IsEdit = True

            _销售.不验证重复 = True
            StatusComboBox.SelectedIndex = 0
            TextBoxStatus.Text = StatusComboBox.Text
            _销售._orders.Final = "0"

            Dim SubTotal1 As Decimal = 0
            ' There is no try here and the value is not negated. A non-numeric subtotal throws out
            ' of this method.
            SubTotal1 = Convert.ToDecimal(SubtotalLabel1.Text)
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}编辑", SubTotal1)
            ' EditCancelAndDeleted is raised only around this save, so SaveOrders can tell this
            ' kind of edit apart.
            _销售.EditCancelAndDeleted = True
            SaveOrders("编辑未开单,被注销单据,保存单据", False, Nothing)
            _销售.EditCancelAndDeleted = False
        End If

        Return False
    End Function

#End Region

End Class
End Namespace
