Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
Partial Public Class FormCustomerPay

    ''' <summary>
    ''' Set by the caller when this payment goes back to the debt list of a return: the log line is
    ''' then left to the next sale saved (ReturnToXXStr, ReturnToXX退至欠款单据).
    ''' </summary>
    Friend ReturnToXX_ctrl退至欠款单据 As Boolean

    ''' <summary>
    ''' The selected customer's documents not fully paid (as 客户未付款合计 counts them: closed, as
    ''' a sale checked out unpaid is stored), their total as the selection (Label4), the credit
    ''' among them (totalNegativo) and the unpaid total.
    ''' </summary>
    Private Sub 刷新欠款列表()
        Dim customerid_n As Integer = Convert.ToInt32(CustomerIDComboBox.SelectedValue)
        _itemList = _state.fsql.Select(Of OrdersLite).Include(Function(a) a.Customers1).Include(Function(a) a.Employes1).Where(Function(a) a.SubTotal <> Convert.ToDecimal(If(a.Receivd, 0)) And a.CustomerID = customerid_n And a.Status = "已结账").ToList()
        OrdersDataGridView.DataSource = _itemList
        全部客户 = False
        For Each row As DataGridViewRow In OrdersDataGridView.Rows
            row.Cells(Column1.Index).Value = True
        Next
        totalNegativo = _itemList.Where(Function(a) a.SubTotal.GetValueOrDefault() - a.Receivd.GetValueOrDefault() < 0).Sum(Function(a) a.SubTotal.GetValueOrDefault() - a.Receivd.GetValueOrDefault())
        选择合计()
        客户未付款合计()
    End Sub

    ''' <summary>The debt of the ticked documents: the most a payment can take (Label4).</summary>
    Private Sub 选择合计()
        Label4.Text = OrdersDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(Column1.Index).Value = True).Sum(Function(r) Convert.ToDecimal(r.Cells(SubTotal.Index).Value) - Convert.ToDecimal(r.Cells(Receivd.Index).Value)).ToString()
    End Sub

    ''' <summary>
    ''' What the salesman's customers still owe on the documents 推销员付款 lists (closed, not fully
    ''' paid), in the unpaid total.
    ''' </summary>
    Private Sub 推销员未付款合计(employeeID As Integer)
        Try
            LabelTotalNoPay.Text = _state.fsql.Select(Of OrdersLite).Where(Function(a) (a.SubTotal <> If(a.Receivd, 0)) AndAlso (a.Status = "已结账") AndAlso (a.EmployeeID = employeeID)).Sum(Function(a) CType(a.SubTotal, Decimal?) - a.Receivd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The money left (NowPayMoney2) goes to the ticked documents that are owed, in the grid's
    ''' order, each taking at most what it owes, as 优先处理负数欠款 does for the credit ones: the
    ''' row's NowPay, the update of its Receivd and pay mode column, the log, the remark and the
    ''' JSON record. NowPay adds up what was paid.
    ''' </summary>
    Private Sub 处理欠款(GetDataArray As List(Of CustomerPayJson), sBuilder As System.Text.StringBuilder, ByRef NowPay As Decimal, ByRef NowPayMoney2 As Decimal, RowID As Integer)
        For RowID = 0 To OrdersDataGridView.RowCount - 1
            If NowPayMoney2 <= 0 Then Exit For
            If OrdersDataGridView.Rows(RowID).Cells("Column1").Value = True Then
                Dim SubTotalDecimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("SubTotal").Value)
                Dim Receiv = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("Receivd").Value)
                If SubTotalDecimal - Receiv > 0 Then
                    Dim OrderID = Convert.ToInt32(OrdersDataGridView.Rows(RowID).Cells("OrderID").Value)
                    Dim OrderDate As String = OrdersDataGridView.Rows(RowID).Cells("OrderDate").Value.ToString
                    Dim NowPayMoney As Decimal = Math.Min(NowPayMoney2, SubTotalDecimal - Receiv)
                    NowPayMoney2 -= NowPayMoney
                    OrdersDataGridView.Rows(RowID).Cells("NowPay").Value = NowPayMoney
                    Dim Cash As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("Cash").Value)
                    Dim VISA As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("VISA").Value)
                    Dim PayOthers As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("PayOthers").Value)
                    Dim Bank As Decimal = Convert.ToDecimal(OrdersDataGridView.Rows(RowID).Cells("Bank").Value)
                    Select Case ComboBoxPayMode.SelectedIndex
                        Case 0
                            Cash += NowPayMoney
                        Case 1
                            VISA += NowPayMoney
                        Case 2
                            PayOthers += NowPayMoney
                        Case 3
                            Bank += NowPayMoney
                    End Select
                    Dim zReceivd = Receiv + NowPayMoney
                    Dim strCommand = _state.fsql.Update(Of OrdersLite)().Set(Function(a) New OrdersLite With {
                        .Receivd = zReceivd,
                        .Cash = Cash,
                        .VISA = VISA,
                        .PayOthers = PayOthers,
                        .Bank = Bank}).Where(Function(a) a.OrderID = OrderID AndAlso a.SubTotal <> a.Receivd).ToSql()
                    sBuilder.Append(strCommand & ";")
                    NowPay += NowPayMoney
                    Try
                        _log.sale(OrderID.ToString, $"{ModuleMain.PCNameAndUid}[付款单]后续付款  [{ComboBoxPayMode.Text} {NowPayMoney}]", 0D)
                    Catch ex As Exception

                    End Try
                    RemarkTextBox.Text = $"{RemarkTextBox.Text}[{OrderID}/{ComboBoxPayMode.SelectedIndex}/{NowPayMoney}/{CustomerIDComboBox.SelectedValue}@"
                    GetDataArray.Add(New CustomerPayJson With {.OID = OrderID, .PayMode = ComboBoxPayMode.SelectedIndex, .Amount = NowPayMoney, .OrderDate = OrderDate})
                End If
            End If
        Next
    End Sub

End Class
End Namespace
