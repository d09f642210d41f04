' Prepares the payment form for either a customer or a salesman. Each entry point waits briefly,
' loads that party's status-1 payment records into the grid, then fills the outstanding orders or
' debt list. Either way it finishes by resetting the status and date fields and enabling the
' payment controls.
Imports DORVOLIO
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity

Namespace tienda_Sql
Partial Public Class FormCustomerPay
    Inherits Form

    Friend Async Sub 客户付款(customerID As Integer)
        If Tools.IsNumeric(customerID, False) Then
            Customer_id = customerID
            ' The integer is tested as a Boolean, so a customer ID of 0 skips the loading.
            If Customer_id Then
                Await Task.Delay(500)
                CustomerPayDataGridView.DataSource = _state.fsql.Select(Of CustomerPay)().Where(Function(a) a.Status = 1 AndAlso a.CustomerID = customerID).ToList()
                If CustomerIDComboBox.SelectedValue = Customer_id Then
                    刷新欠款列表()
                Else
                    CustomerIDComboBox.SelectedValue = Customer_id
                End If
                ReceivdTextBox.Focus()
                ' Both IDs are cleared once the data is loaded.
                Customer_id = Nothing
                Employee_ID = Nothing
            End If
        End If
        ' These resets run even when the ID is not numeric, leaving the form usable.
        StatusComboBox.Text = 0
        PayDateLabel1.Text = Now.Date.ToString
        Panel1.Enabled = True
        ButtonPay.Enabled = True
    End Sub
    Friend Async Sub 推销员付款(employeeID As Integer)
        If Tools.IsNumeric(employeeID, False) Then
            Employee_ID = employeeID
            Await Task.Delay(500)
            EmployeeName = _dataService.销售员查询(employeeID).UserID
            CustomerPayDataGridView.DataSource = _state.fsql.Select(Of CustomerPay)().Where(Function(a) a.Status = 1 AndAlso a.EmployeeID = employeeID).ToList()
            ' A missing Receivd counts as 0, so a settled order with SubTotal 50 and nothing
            ' received is listed, while one with 50 received is not.
            _itemList = _state.fsql.Select(Of OrdersLite).Include(Function(a) a.Customers1).Include(Function(a) a.Employes1).Where(Function(a) (a.SubTotal <> If(a.Receivd, 0)) AndAlso (a.Status = "已结账") AndAlso (a.EmployeeID = employeeID)).ToList()
            OrdersDataGridView.DataSource = _itemList
            推销员未付款合计(employeeID)
            ReceivdTextBox.Focus()
            Customer_id = Nothing
        End If
        StatusComboBox.Text = 0
        PayDateLabel1.Text = Now.Date.ToString
        Panel1.Enabled = True
        ButtonPay.Enabled = True
    End Sub
End Class
End Namespace
