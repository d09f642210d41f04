' Records a customer or salesperson payment from the pay form. It checks the entered amount, caps
' it at the selected owed total, and passes the amount and shared collections to 优先处理负数欠款 and
' 处理欠款. It then adds to customers' Prepaid, and inserts a CustomerPay row together with the SQL
' collected in the StringBuilder inside one transaction, storing the list as JSON on that row.
' Afterwards the form is locked, owed totals and print text are rebuilt, the cash drawer opens,
' and the user may print and close. 客户未付款合计 refreshes the owed label from Orders rows.
Imports System.Data.SQLite
Imports System.Text
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json

Namespace tienda_Sql
Partial Public Class FormCustomerPay
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: validate, cap, hand the amount to the two helpers, update
    ''' Prepaid, save in a transaction, log, lock the form, print. Each later step relies on the
    ''' text boxes and labels that earlier steps set.
    ''' </summary>
    Sub 付款操作()

        ' A non-numeric amount selects the text for retyping and leaves without touching the
        ' database.
        If ReceivdTextBox.Text.IsNum() = False Then
            ReceivdTextBox.SelectAll()
            ReceivdTextBox.Focus()
            Exit Sub
        End If

        'ajustement
        Dim list As List(Of CustomerPayJson) = New List(Of CustomerPayJson)
        ' Holds SQL text that is executed only after the CustomerPay insert, inside the same
        ' transaction.
        Dim stb As StringBuilder = New StringBuilder

        Dim lstordersupper As List(Of Dto.OrdersLite)
        lstordersupper = New List(Of Dto.OrdersLite)


        Dim total As Decimal
        Dim dtototal As Decimal
        Dim dtototal2 As Decimal
        Dim index As Integer
        totalNopay = LabelTotalNoPay.Text

        Try
            '支付超出欠款总额处理
            '0就是结账
            If Convert.ToDecimal(ReceivdTextBox.Text) <> 0 Then
                dtototal = Convert.ToDecimal(ReceivdTextBox.Text)
                ' Label4 carries the owed total of the selected rows. For example, entering 150
                ' against 120 shows the message and rewrites the box to 120, so the rest of the
                ' method uses 120.
                dtototal2 = Convert.ToDecimal(Label4.Text)
                If dtototal > dtototal2 Then
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("Cantidad total no puede ser mayor que el seleccionado" & dtototal2 & "  ,modificar a " & dtototal2)
                    Else
                        MsgBox("不能大于选择欠款总额" & dtototal2 & "  ,修改为" & dtototal2)
                    End If
                    ReceivdTextBox.Text = dtototal2.ToString
                    dtototal = Convert.ToDecimal(ReceivdTextBox.Text)
                End If
            Else
                ' A zero amount clicks ButtonPay instead of capping. Conversion errors in this
                ' block are swallowed, so the method carries on with whatever text is in the box.
                ButtonPay.PerformClick()
            End If

        Catch ex As Exception

        End Try

        ' Slashes become underscores and the box is emptied, so the saved remark is just the tag
        ' plus this text. For example, "a/b" becomes "[PAGADO]a_b".
        Dim tempremark As String = RemarkTextBox.Text.Replace("/", "_")
        RemarkTextBox.Text = ""
        ' total starts at 0 and is passed to both helper procedures below; the single-customer
        ' branch adds it to Prepaid.
        total = 0
        Try
            '-----------------------------------------------------
            Dim now_pay_group As Decimal = Convert.ToDecimal(ReceivdTextBox.Text)
            优先处理负数欠款(list, stb, total, now_pay_group, index)
            处理欠款(list, stb, total, now_pay_group, index)
            '-----------------------------------------------------
            '---------------------------------------------------
            If Me.Employee_ID > 0 OrElse 全部客户 Then
                ' Salesperson mode (and the list of all customers) adds each row's NowPay to that row's customer Prepaid, with one
                ' read and one update per row, so a customer on several rows gets every amount. A
                ' null Prepaid counts as 0. A missing customer makes First throw to the outer
                ' catch, leaving earlier rows already updated.
                For Each row As DataGridViewRow In OrdersDataGridView.Rows
                    Dim cid_n = CInt(row.Cells("CustomerID").Value)
                    Dim cid_np = CDec(row.Cells("NowPay").Value)
                    Dim curr_pre_p_n As Decimal? = _state.fsql.Select(Of DORVOLIO.Models.Dto.CustomersLite)().Where(Function(a) a.CustomerID = cid_n).ToList(Function(a) a.Prepaid).First
                    Dim total_p As Decimal = curr_pre_p_n.GetValueOrDefault() + cid_np
                    Dim state = _state.fsql.Update(Of DORVOLIO.Models.Dto.CustomersLite).Set(Function(a) a.Prepaid = total_p).Where(Function(a) a.CustomerID = cid_n).ExecuteAffrows()
                Next
            Else
                ' Single-customer mode adds total to the combo customer's Prepaid, treating null
                ' as 0. If the customer is missing, First throws to the outer catch before
                ' anything is saved.
                Dim cid_n = Convert.ToInt32(CustomerIDComboBox.SelectedValue)
                Dim curr_pre_p_n As Decimal? = _state.fsql.Select(Of DORVOLIO.Models.Dto.CustomersLite)().Where(Function(a) a.CustomerID = cid_n).ToList(Function(a) a.Prepaid).First
                Dim total_p As Decimal = curr_pre_p_n.GetValueOrDefault() + total
                _state.fsql.Update(Of DORVOLIO.Models.Dto.CustomersLite).Set(Function(a) a.Prepaid = total_p).Where(Function(a) a.CustomerID = cid_n).ExecuteAffrows()

            End If
            '---------------------------------------------------
            PayDateLabel1.Text = Now.Date.ToString
            ' The Status of the saved CustomerPay row is taken from this text.
            StatusComboBox.Text = "1" '--------------------------走到这里就顺其自然入账不可逆了---------------------------
            If My.Settings.Language = "es-ES" Then
                RemarkTextBox.Text = RemarkTextBox.Text & "[PAGADO]" & tempremark
            Else
                RemarkTextBox.Text = RemarkTextBox.Text & "[付款单]" & tempremark
            End If

            Try
                If My.Settings.CusPay_TodayNoCalc Then
                    ' With CusPay_TodayNoCalc on, each row dated today has its NowPay taken off
                    ' the received amount. For example, 200 with one today row of 50 leaves 150,
                    ' and that reduced figure is what gets saved, logged and printed.
                    Dim dd_n As Integer = OrdersDataGridView.RowCount - 1

                    For index = 0 To dd_n
                        If Now.Date = OrdersDataGridView.Rows(index).Cells("OrderDate").Value Then
                            ReceivdTextBox.Text = (Convert.ToDecimal(ReceivdTextBox.Text) - Convert.ToDecimal(OrdersDataGridView.Rows(index).Cells("NowPay").Value)).ToString
                        End If
                    Next
                End If
                ' Stays 0 when the box is empty or not a number.
                Dim cur_amount As Decimal = 0
                Try
                    If ReceivdTextBox.Text.Length > 0 Then
                        cur_amount = Convert.ToDecimal(ReceivdTextBox.Text)
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Tools.IsNumeric(TextBoxDto.Text, False) = False Then
                        ' A non-numeric discount is reset to "0" so Convert.ToSingle below can
                        ' parse it.
                        TextBoxDto.Text = "0"
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Tools.IsNumeric(LabelDtoEnd.Text, False) = False Then
                        ' A non-numeric final amount falls back to the received text, so Amount
                        ' equals Receivd in that case.
                        LabelDtoEnd.Text = ReceivdTextBox.Text
                    End If
                Catch ex As Exception

                End Try


                Dim json_str As String = JsonConvert.SerializeObject(list)
                Try
                    '新增对象
                    Dim cid As Integer = If(Employee_ID > 0, 0, If(全部客户, OrdersDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(Column1.Index).Value = True).Select(Function(r) CInt(r.Cells(CustomerID.Index).Value)).FirstOrDefault(), CustomerIDComboBox.SelectedValue))
                    ' UserID holds EmployeeName only in salesperson mode, and is empty otherwise.
                    Dim eid As String = If(Employee_ID = 0, "", EmployeeName)
                    Dim customerPay_n As New DORVOLIO.Models.Entity.CustomerPay() With {
                       .CustomerID = cid,
                       .EmployeeID = Employee_ID,
                       .UserID = eid,
                       .PayDate = Now.Date,
                       .Receivd = cur_amount,
                       .Status = StatusComboBox.Text,
                       .Remark = RemarkTextBox.Text,
                       .Discount = Convert.ToSingle(TextBoxDto.Text),
                       .Amount = Convert.ToDecimal(LabelDtoEnd.Text),
                       .fjson = json_str
                    }
                    ' The insert and the stb statements run in one transaction, so a failure in the
                    ' second also undoes the payment row.
                    Dim id_ As Long = 0
                    _state.fsql.Transaction(Sub()
                                                ' ExecuteIdentity returns the new row's ID, which
                                                ' becomes the pay number shown and printed.
                                                id_ = _state.fsql.Insert(Of DORVOLIO.Models.Entity.CustomerPay)().AppendData(customerPay_n).ExecuteIdentity()
                                                '---------------------------------------------------------------------
                                                '更新对象
                                                _state.fsql.Ado.ExecuteNonQuery(stb.ToString, Nothing)
                                                '---------------------------------------------------------------------
                                            End Sub)
                    PayIDLabel1.Text = id_.ToString
                Catch ex As Exception
                    ' Any save error closes the form and exits, so no log, print or total refresh
                    ' happens. The Prepaid updates above ran outside this transaction and stay in
                    ' place.
                    MsgBox("付款步骤出错，请返回检查付款单并重做付款单。")
                    Me.Close()
                    Exit Sub
                End Try

            Catch ex As Exception
                ' Errors elsewhere in this block only show a message, and the flow still continues
                ' to logging and printing.
                MsgBox(ex.Message)
            End Try
            Try
                Dim pay As Decimal = Convert.ToDecimal(ReceivdTextBox.Text)
                ' In normal mode the customer log gets the amount as a negative value under the
                ' combo customer. In return mode the text is kept in ReturnToXXStr instead,
                ' indented with spaces to the width of the machine/user prefix.
                If ReturnToXX_ctrl退至欠款单据 = False Then
                    If My.Settings.CusLogEnable Then _log.Set_log_cus(Convert.ToInt32(CustomerIDComboBox.SelectedValue), $"{PCNameAndUid()}付款单 (单号：" & PayIDLabel1.Text & ")", -pay)
                Else
                    If My.Settings.CusLogEnable Then ReturnToXXStr = $"".PadLeft($"[{System.Environment.MachineName}]{当前用户.UidPublic}".Length, " "c) & " 付款单 (单号：" & PayIDLabel1.Text & ")"
                End If
            Catch ex As Exception
            End Try
            ' Locking the input panel and pay button keeps the same payment from being submitted
            ' twice.
            Panel1.Enabled = False
            ButtonPay.Enabled = False
            If Employee_ID = 0 Then
                客户未付款合计()
                生成打印格式(CustomerIDComboBox.Text)
            Else
                推销员未付款合计(Employee_ID)
                生成打印格式("合并付款: 推销员 " & Employee_ID)
            End If
            ' The return flag is set only after the totals and print text above have been rebuilt.
            If ReturnToXX_ctrl退至欠款单据 Then
                ReturnToXX退至欠款单据 = True
            End If
            ' The drawer opens whether or not the user then chooses to print.
            FormTicketLPT.Open_CashDrawer()
            Dim promptstr As String = ""
            If My.Settings.Language = "es-ES" Then
                promptstr = "Imprimir hoja de pagado?"
            Else
                promptstr = "是否打印付款单?"
            End If
            ' The print button is shown regardless of the answer to the prompt below.
            ButtonPrn.Visible = True
            If MsgBox(promptstr, MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                ' A4 mode passes the print text and pay number to the report. A failed
                ' SetParameters is ignored and the report is still refreshed, shown modally and
                ' disposed.
                If My.Settings.PrnA4 Then
                    Dim p1 As New ReportParameter("Report_Parameter_0", strOutputData)
                    Dim p2 As New ReportParameter("Report_Parameter_1", PayIDLabel1.Text)
                    Try
                        FormCusPay.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1, p2})
                    Catch ex As Exception
                    End Try
                    FormCusPay.ReportViewer1.RefreshReport()
                    FormCusPay.ShowDialog()
                    FormCusPay.Dispose()
                Else
                    ' Otherwise the text goes to the ticket printer, with the pay date passed for
                    ' both date arguments.
                    FormTicketLPT.PrintTicket(Me.strOutputData, Me.PayDateLabel1.Text, Me.PayDateLabel1.Text, False, 0, "")
                End If
            End If

            ' The close prompt appears only when CloseCustomerPay is on; answering No leaves the
            ' locked form open.
            If My.Settings.CloseCustomerPay Then
                If My.Settings.Language = "es-ES" Then
                    If MsgBox("Cerrar ventana?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                        Me.Close()
                    End If
                Else
                    If MsgBox("是否关闭付款单窗口?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            ' Catches failures from the Prepaid updates, the print step and the close prompts.
            ' Prepaid changes made before the failure are kept.
            MsgBox(ex.Message)
        End Try
        'ajustement end
    End Sub
    ''' <summary>
    ''' Owed amount for the selected customer: SubTotal minus Receivd over orders not fully received
    ''' and marked 已结账 (a sale checked out unpaid), with null Receivd as 0, e.g. 100 with 40 received adds 60. On any error
    ''' the label keeps its old text.
    ''' </summary>
    Private Sub 客户未付款合计()
        Try
            ' A missing or non-numeric selection throws here and leaves the label unchanged.
            Dim customerid_n As Integer = Convert.ToInt32(CustomerIDComboBox.SelectedValue)
            LabelTotalNoPay.Text = _state.fsql.Select(Of Dto.OrdersLite).Where(Function(a) a.SubTotal <> Convert.ToDecimal(If(a.Receivd, 0)) And a.CustomerID = customerid_n And a.Status = "已结账").Sum(Function(a) CType(a.SubTotal, Decimal?) - a.Receivd)
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
