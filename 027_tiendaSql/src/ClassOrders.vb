Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' The sales that other screens make: the direct entry's lines (ModuleMain's PidI barcodes and PidC
''' quantities) sent on as a new sale.
''' </summary>
Friend Class ClassOrders
    ''' <summary>
    ''' A new sale of the customer with the first PidCount lines of PidI/PidC (a product's barcode, or
    ''' its code) at each product's price. With 打开 the sale becomes the one FormOrders loads next
    ''' (Load_Order_ID); with 提示 its number is shown. Returns the new OrderID (0 when there is nothing to send).
    ''' </summary>
    Friend Shared Function NewExport2Orders(备注 As String, 状态 As String, 打开 As Boolean, 客户 As Object, 提示 As Boolean, 附加 As Object) As Integer
        If PidCount = 0 Then Return 0
        Dim orderID As Integer
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using tr = con.BeginTransaction()
                Using cmd As New SqlCommand("INSERT INTO Orders (CustomerID, EmployeeID, OrderDate, OrderTime, Status, Remark) VALUES (@CustomerID, @EmployeeID, @Now, @Now, @Status, @Remark); SELECT CAST(SCOPE_IDENTITY() AS int);", con, tr)
                    cmd.Parameters.AddWithValue("@CustomerID", If(客户 Is Nothing, 1, 客户))
                    cmd.Parameters.AddWithValue("@EmployeeID", 当前用户.EmployeeID)
                    cmd.Parameters.AddWithValue("@Now", Now)
                    cmd.Parameters.AddWithValue("@Status", 状态)
                    cmd.Parameters.AddWithValue("@Remark", 备注)
                    orderID = CInt(cmd.ExecuteScalar())
                End Using
                For i = 0 To PidCount - 1
                    If PidI(i) Is Nothing Then Continue For
                    Using cmd As New SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, QuantityPerUnit, Quantity) SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, Tax, PricePurchase, UnitPrice, QuantityPerUnit, @Quantity FROM Products WHERE BarCode = @BarCode OR UserCode = @BarCode ORDER BY CASE WHEN BarCode = @BarCode THEN 0 ELSE 1 END", con, tr)
                        cmd.Parameters.AddWithValue("@OrderID", orderID)
                        cmd.Parameters.AddWithValue("@Quantity", CDec(PidC(i)))
                        cmd.Parameters.AddWithValue("@BarCode", PidI(i))
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                tr.Commit()
            End Using
        End Using
        If 打开 Then Load_Order_ID = orderID
        If 提示 Then MsgBox(备注 & " : " & orderID, MsgBoxStyle.Information, msg_1)
        Return orderID
    End Function

    ''' <summary>
    ''' A new empty sale that the import screens and the returns fill line by line: 备注 as its
    ''' remark, 状态 as its status, of the customer 客户 (the first customer when empty), by the user
    ''' logged in. Returns the new OrderID.
    ''' </summary>
    Friend Shared Function NewOrder(备注 As String, 状态 As String, 客户 As Object, 附加 As Object) As Integer
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("INSERT INTO Orders (CustomerID, EmployeeID, OrderDate, OrderTime, Status, Remark) VALUES (@CustomerID, @EmployeeID, @Now, @Now, @Status, @Remark); SELECT CAST(SCOPE_IDENTITY() AS int);", con)
                cmd.Parameters.AddWithValue("@CustomerID", If(客户 Is Nothing OrElse 客户.ToString() = "", 1, 客户))
                cmd.Parameters.AddWithValue("@EmployeeID", 当前用户.EmployeeID)
                cmd.Parameters.AddWithValue("@Now", Now)
                cmd.Parameters.AddWithValue("@Status", 状态)
                cmd.Parameters.AddWithValue("@Remark", 备注)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>
    ''' True when the sale OrderID may no longer be opened or written: it is marked deleted (Del = 1).
    ''' The screens that open a sale check it first and open nothing then.
    ''' </summary>
    Friend Shared Function IsLockOrder(OrderID As Object) As Boolean
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM Orders WHERE OrderID = @OrderID AND Del = N'1'", con)
                cmd.Parameters.AddWithValue("@OrderID", OrderID)
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        End Using
    End Function
End Class
End Namespace
