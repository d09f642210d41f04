Namespace tienda_Sql
Partial Friend Class ClassOrders
    ''' <summary>
    ''' Hands the order out for picking (FormOrdersList), as FormOrders' 分发配货单据 does: the
    ''' employee picked in FormSelectEmp goes into the order's fjson (distribute, disEmployeeID).
    ''' </summary>
    Friend Shared Sub 分发配货单据(OrderID As Object)
        Dim id = Convert.ToInt32(OrderID)
        FormSelectEmp.OrderID = id
        If FormSelectEmp.ShowDialog() = DialogResult.Yes Then
            Dim employeeID = FormSelectEmp.ConfigDataGridView.Rows(FormSelectEmp.ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID").Value.ToString()
            Fjsonadd("distribute", "True", "SELECT fjson FROM Orders where  OrderID =" & id.ToString(), " UPDATE Orders SET fjson = N'fjsonnew'  WHERE ([OrderID] = " & id.ToString() & ")", "disEmployeeID", employeeID)
        End If
        FormSelectEmp.Dispose()
    End Sub
End Class
End Namespace
