' Settles the checked orders in the order grid that have a negative subtotal, prints a payment
' slip, and handles the form's navigator, key and customer-selection events. The negative-order
' pass does not run its SQL. It builds FreeSql UPDATE statements into a builder the caller passes
' in, and collects CustomerPayJson records and running totals through ByRef parameters. The slip
' builder appends Spanish or Chinese text to the form field strOutputData, chosen by the language
' setting, and then logs it. Changing the customer refreshes the outstanding-debt list.
Imports System.Data.SQLite
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports FreeSql
Imports tienda_Sql.FormUtil

Namespace tienda_Sql
Partial Public Class FormCustomerPay
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the inherited Form.Validate for calls made through this form, so the save handler
    ''' validates via ValidateActiveControl from FormUtil instead.
    ''' </summary>
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    ''' <summary>
    ''' 优先处理负数欠款
    ''' </summary>
    Private Sub 优先处理负数欠款(GetDataArray As List(Of CustomerPayJson), sBuilder As System.Text.StringBuilder, ByRef NowPay As Decimal, ByRef NowPayMoney2 As Decimal, RowID As Integer)
        '优先处理带负数的订单
        If totalNegativo < 0 Then
            ' The passed-in RowID is overwritten by this loop, so its value is ignored. The loop
            ' only runs when totalNegativo is below zero, and only handles rows whose Column1
            ' checkbox is ticked and whose SubTotal is negative.
            For RowID = 0 To OrdersDataGridView.RowCount - 1
                If OrdersDataGridView.Rows(RowID).Cells("Column1").Value = True Then
                    Dim SubTotal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("SubTotal").Value)
                    If SubTotal < 0 Then
                        Dim SubTotalDecimal = SubTotal
                        Dim Receiv = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("Receivd").Value)
                        Dim OrderID = Convert.ToInt32(OrdersDataGridView.Rows(RowID).Cells("OrderID").Value)
                        Dim Cash As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("Cash").Value)
                        Dim VISA As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("VISA").Value)
                        Dim PayOthers As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("PayOthers").Value)
                        Dim OrderDate As String = OrdersDataGridView.Rows(RowID).Cells("OrderDate").Value.ToString
                        ' A non-numeric Bank cell is written back as 0 so that the
                        ' Convert.ToDecimal below does not throw.
                        If Not IsNumeric(OrdersDataGridView.Rows(RowID).Cells("Bank").Value) Then
                            OrdersDataGridView.Rows(RowID).Cells("Bank").Value = 0
                        End If
                        Dim Bank As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("Bank").Value)
                        ' The amount owed on the order is SubTotal minus Receivd, and it is
                        ' negative here. For example, SubTotal -20 and Receivd 0 put -20 in the
                        ' NowPay cell and raise NowPayMoney2 by 20.
                        NowPayMoney2 = NowPayMoney2 - (SubTotalDecimal - Receiv)
                        OrdersDataGridView.Rows(RowID).Cells("NowPay").Value = SubTotalDecimal - Receiv
                        ' Read back from the cell, so later logging and the record use the same
                        ' value shown in the grid.
                        Dim NowPayMoney = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("NowPay").Value)
                        Dim cash_negativo As Decimal = Cash
                        Dim VISA_negativo As Decimal = VISA
                        Dim Bank_negativo As Decimal = Bank
                        Dim zPayOthersdecimal = PayOthers
                        Dim zOrderID As Integer = OrderID
                        ' The pay-mode index picks which payment column absorbs the negative
                        ' amount. With Cash 5, mode 0 and NowPay -20, the cash value becomes -15.
                        ' An index outside 0 to 3 leaves every column unchanged, although Receivd
                        ' is still set to SubTotal.
                        Select Case ComboBoxPayMode.SelectedIndex
                            Case 0
                                '全部折扣款现金
                                cash_negativo = NowPayMoney + cash_negativo
                            Case 1
                                '全部折扣款信用卡
                                VISA_negativo = NowPayMoney + VISA_negativo
                            Case 2
                                '全部折扣款Otros
                                zPayOthersdecimal = NowPayMoney + zPayOthersdecimal
                            Case 3
                                'Bank 银行汇款
                                Bank_negativo = NowPayMoney + Bank_negativo
                        End Select
                        ' ToSql only renders the statement text, and nothing runs against the
                        ' database here. The Where clause skips orders whose Receivd already
                        ' equals SubTotal, so a repeated statement changes nothing. zOrderID is a
                        ' local copy captured by the lambda.
                        Dim strCommand = _state.fsql.Update(Of OrdersLite)().Set(Function(a) New OrdersLite With {
                            .Receivd = SubTotalDecimal,
                            .Cash = cash_negativo,
                            .VISA = VISA_negativo,
                            .PayOthers = zPayOthersdecimal,
                            .Bank = Bank_negativo}).Where(Function(a) a.OrderID = zOrderID AndAlso a.SubTotal <> a.Receivd).ToSql()
                        ' Statements are joined with semicolons so the caller can run the whole
                        ' batch at once.
                        sBuilder.Append(strCommand & ";")
                        Try
                            ' Accumulates the amount into the caller's running total. A cell that
                            ' cannot be converted is silently skipped.
                            NowPay += Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("NowPay").Value)
                        Catch ex As Exception

                        End Try
                        ' Writes a per-order log line whose label depends on the pay mode. Logging
                        ' failures are swallowed so they cannot stop the loop.
                        Try
                            '存储付款订单号
                            Select Case ComboBoxPayMode.SelectedIndex
                                Case 0
                                    '全部折扣款现金
                                    _log.sale(zOrderID.ToString, $"{ModuleMain.PCNameAndUid}[付款单]后续付款  [现金 {OrdersDataGridView.Rows(RowID).Cells("NowPay").Value}]", 0D)
                                Case 1
                                    '全部折扣款信用卡
                                    _log.sale(zOrderID.ToString, $"{ModuleMain.PCNameAndUid}[付款单]后续付款  [刷卡 {OrdersDataGridView.Rows(RowID).Cells("NowPay").Value}]", 0D)
                                Case 2
                                    '全部折扣款Otros
                                    _log.sale(zOrderID.ToString, $"{ModuleMain.PCNameAndUid}[付款单]后续付款  [其他 {OrdersDataGridView.Rows(RowID).Cells("NowPay").Value}]", 0D)
                                Case 3
                                    'Bank 银行汇款 
                                    _log.sale(zOrderID.ToString, $"{ModuleMain.PCNameAndUid}[付款单]后续付款  [银行汇款 {OrdersDataGridView.Rows(RowID).Cells("NowPay").Value}]", 0D)
                            End Select
                        Catch ex As Exception

                        End Try

                        ' Appends a marker of the form [order/mode/amount/customer@ to the remark.
                        ' For example, order 15, mode 0, amount -20 and customer 3 append
                        ' "[15/0/-20/3@".
                        RemarkTextBox.Text = $"{RemarkTextBox.Text}[{OrderID}/{ComboBoxPayMode.SelectedIndex}/{OrdersDataGridView.Rows(RowID).Cells("NowPay").Value}/{CustomerIDComboBox.SelectedValue}@"
                        ' One record is added per processed order, carrying the negative amount as
                        ' Amount.
                        Dim info As New CustomerPayJson
                        info.OID = OrderID
                        info.PayMode = ComboBoxPayMode.SelectedIndex
                        info.Amount = NowPayMoney
                        info.OrderDate = OrderDate
                        GetDataArray.Add(info)
                        '不退出循环，一直处理，直到处理完"未完成/Receiv<>SubTotal"的订单
                    End If
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Appends to strOutputData rather than replacing it, so anything already there stays in front.
    ''' The Spanish layout is used only when Language is exactly "es-ES". Every other setting gets
    ''' the Chinese layout, which also prints the payment number.
    ''' </summary>
    Private Sub 生成打印格式(clients$)
        Try
            If My.Settings.Language = "es-ES" Then
                strOutputData &= "-----------------------------------" & vbCrLf
                strOutputData &= "Fecha    : " & Now & vbCrLf
                strOutputData &= "Empleado : " & 当前用户.Username & vbCrLf
                strOutputData &= "Cliente  : " & clients & vbCrLf
                strOutputData &= "-----------------------------------" & vbCrLf
                ' totalNopay is the unpaid total, and Label4 holds the sum of the current
                ' selection.
                strOutputData &= "Total    : " & FormatNumber_SaleDiamelBits(totalNopay) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                strOutputData &= "Selecion : " & FormatNumber_SaleDiamelBits(Label4.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                ' When a numeric discount is entered, the slip shows the percentage and the
                ' discounted amount from LabelDtoEnd. Otherwise it shows the amount typed in
                ' ReceivdTextBox.
                If IsNumeric(TextBoxDto.Text) Then
                    strOutputData &= "Dto%     : -" & FormatNumber_SaleDiamelBits(TextBoxDto.Text) & " % " & vbCrLf
                    strOutputData &= "Pagar    : " & FormatNumber_SaleDiamelBits(LabelDtoEnd.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                Else
                    strOutputData &= "Pagar    : " & FormatNumber_SaleDiamelBits(ReceivdTextBox.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                End If
                Try
                    strOutputData &= "Impago   : " & FormatNumber_SaleDiamelBits(LabelTotalNoPay.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf & vbCrLf
                Catch ex As Exception

                End Try
                strOutputData &= "-------------Detalles-----------------" & vbCrLf & vbCrLf
                ' Lists every grid row, checked or not. An empty cell makes CInt or CDec throw,
                ' which the outer Try catches, ending the slip early and skipping the log call.
                For Each row As DataGridViewRow In OrdersDataGridView.Rows
                    Dim CustomerID = CInt(row.Cells("CustomerID").Value)
                    Dim NowPay = CDec(row.Cells("NowPay").Value)
                    Dim SubTotal = CDec(row.Cells("SubTotal").Value)
                    Dim Receiv = CDec(row.Cells("Receivd").Value)
                    Dim OrderID = CInt(row.Cells("OrderID").Value)
                    strOutputData &= $"OrderID:{OrderID}   Cliente:{CustomerID}    Importe:{FormatNumber_SaleDiamelBits(SubTotal)}     Pagado:{FormatNumber_SaleDiamelBits(Receiv)}     Pagar:{FormatNumber_SaleDiamelBits(NowPay)}{vbCrLf}"
                Next
                ' The blank lines between the two rules leave room for a stamp.
                strOutputData &= "----------------Sello-------------------" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
                strOutputData &= "----------------Sello-------------------"
            Else
                strOutputData &= "-----------------------------------" & vbCrLf
                strOutputData &= "付款日期 : " & Now & vbCrLf
                strOutputData &= "经手人   : " & 当前用户.Username & vbCrLf
                strOutputData &= "付款单号 : " & PayIDLabel1.Text & vbCrLf
                strOutputData &= "客户编号 : " & clients & vbCrLf
                strOutputData &= "-----------------------------------" & vbCrLf
                strOutputData &= "未结合计 : " & FormatNumber_SaleDiamelBits(totalNopay) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                strOutputData &= "本次选择 : " & FormatNumber_SaleDiamelBits(Label4.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                ' Same discount choice as the Spanish branch.
                If IsNumeric(TextBoxDto.Text) Then
                    strOutputData &= "折扣 %   : -" & FormatNumber_SaleDiamelBits(TextBoxDto.Text) & " % " & vbCrLf
                    strOutputData &= "本次付款 : " & FormatNumber_SaleDiamelBits(LabelDtoEnd.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                Else
                    strOutputData &= "本次付款 : " & FormatNumber_SaleDiamelBits(ReceivdTextBox.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf
                End If
                Try
                    strOutputData &= "未结货款 : " & FormatNumber_SaleDiamelBits(LabelTotalNoPay.Text) & " " & My.Settings.Sys_Default_Currency & vbCrLf & vbCrLf
                Catch ex As Exception

                End Try
                strOutputData &= vbCrLf & "-------------欠款单据列表-----------------" & vbCrLf & vbCrLf
                ' Same every-row listing and failure behaviour as the Spanish branch.
                For Each row As DataGridViewRow In OrdersDataGridView.Rows
                    Dim CustomerID = CInt(row.Cells("CustomerID").Value)
                    Dim NowPay = CDec(row.Cells("NowPay").Value)
                    Dim SubTotal = CDec(row.Cells("SubTotal").Value)
                    Dim Receiv = CDec(row.Cells("Receivd").Value)
                    Dim OrderID = CInt(row.Cells("OrderID").Value)
                    strOutputData &= $"单据流水号 : {OrderID}   客户:{CustomerID}   金额 : {FormatNumber_SaleDiamelBits(SubTotal)}     已付款 : {FormatNumber_SaleDiamelBits(Receiv)}     本次付款:{FormatNumber_SaleDiamelBits(NowPay)}{vbCrLf}"
                Next
                ' The blank lines between the two rules leave room for a signature.
                strOutputData &= vbCrLf & "----------------签字-------------------" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
                strOutputData &= "----------------签字-------------------"
            End If
            Try
                ' Stores the finished slip text in the sale log under the payment number. A
                ' failure here is ignored.
                _log.sale(PayIDLabel1.Text, strOutputData, 123.45D)
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates first, then commits pending binding edits, then writes the CustomerPay table
    ''' through the adapter. Without the EndEdit call, the row being edited would not reach the
    ''' update.
    ''' </summary>
    Private Sub CustomerPayBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CustomerPayBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CustomerPayBindingSource.EndEdit()
        Me.CustomerPayTableAdapter.Update(Me.JalvitiaDataSet.CustomerPay)

    End Sub

    ''' <summary>
    ''' The form only sees Escape pressed inside child controls when KeyPreview is enabled. The form
    ''' closes only after a Yes answer, with the prompt shown in the configured language.
    ''' </summary>
    Private Sub FormCustomerPay_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            If My.Settings.Language = "es-ES" Then

                Dim r As MsgBoxResult
                r = MsgBox("Salir？", MsgBoxStyle.YesNo, Text)
                If r = MsgBoxResult.Yes Then
                    Me.Close()
                End If
            Else
                Dim r As MsgBoxResult
                r = MsgBox("退出吗？", MsgBoxStyle.YesNo, Text)
                If r = MsgBoxResult.Yes Then
                    Me.Close()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Prepares a new payment: status 0, today's date, and the input panel and pay button enabled.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        StatusComboBox.Text = "0"
        PayDateLabel1.Text = Now.Date.ToString
        Panel1.Enabled = True
        ButtonPay.Enabled = True

    End Sub

    Private Sub CustomerIDComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CustomerIDComboBox.SelectedIndexChanged
        Try
            ' A selected customer reloads the debt list. No selection, or any exception during the
            ' reload, resets the displayed unpaid total to 0.00.
            If CustomerIDComboBox.SelectedValue Is Nothing = False Then
                刷新欠款列表()
            Else
                LabelTotalNoPay.Text = "0.00"
            End If
        Catch ex As Exception
            LabelTotalNoPay.Text = "0.00"
        End Try
    End Sub

End Class
End Namespace
