Namespace DORVOLIO.vb
''' <summary>
''' The rights of the user who logged in (FormLogin fills them from his row of the Config table,
''' the employees' logins). Before a login every right is False.
''' </summary>
Public NotInheritable Class AuthoritysOld
    Public Shared Config As Boolean
    Public Shared ReportMonth As Boolean
    Public Shared ReportHide As Boolean
    Public Shared OrderList As Boolean
    Public Shared DelDB As Boolean
    Public Shared Sale_Product_Customer As Boolean
    Public Shared Purchase_PricePurchase As Boolean
    Public Shared CustomerPay As Boolean

    ''' <summary>Reads the employee's rights again from his row of the Config table, as FormLogin does at the login.</summary>
    Public Shared Sub 检查权限(EmployeeID As Integer)
        Dim dt As New Data.DataTable
        Using cnn As New Data.SqlClient.SqlConnection(tienda_Sql.ModuleMain.ConPublic.ConnectionString),
              da As New Data.SqlClient.SqlDataAdapter("SELECT OrderList, Config, ReportMonth, ReportHide, DelDB, EditProduct, EditCustomer, CustomerPay FROM Config WHERE EmployeeID = @EmployeeID", cnn)
            da.SelectCommand.Parameters.AddWithValue("@EmployeeID", EmployeeID)
            da.Fill(dt)
        End Using
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r = dt.Rows(0)
        Dim 权 = Function(column As String) Not IsDBNull(r(column)) AndAlso CBool(r(column))
        Config = 权("Config")
        OrderList = 权("OrderList")
        ReportMonth = 权("ReportMonth")
        ReportHide = 权("ReportHide")
        DelDB = 权("DelDB")
        CustomerPay = 权("CustomerPay")
        Sale_Product_Customer = 权("EditCustomer")
        Purchase_PricePurchase = 权("EditProduct")
    End Sub
End Class
End Namespace
