Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' The purchases that other screens make: the direct entry's lines (ModuleMain's PidI barcodes and
''' PidC quantities) sent on as a new purchase of the supplier chosen there (SupplierInfoID).
''' </summary>
Friend Class ClassPurchase
    ''' <summary>
    ''' A new purchase with the first PidCount lines of PidI/PidC at each product's purchase price.
    ''' With 打开 it becomes the purchase the purchase form loads next (Load_Purcharse_ID). Returns
    ''' the new purchase number (0 when there is nothing to send). Its SubTotal is the lines' total.
    ''' </summary>
    Friend Shared Function NewExport2Pucherse(备注 As String, 状态 As String, 打开 As Boolean, 附加 As Object) As Integer
        If PidCount = 0 Then Return 0
        Dim orderID As Integer
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using tr = con.BeginTransaction()
                Using cmd As New SqlCommand("INSERT INTO Purchase (SupplierID, EmployeeID, OrderDate, OrderTime, Status, Remark) VALUES (@SupplierID, @EmployeeID, @Now, @Now, @Status, @Remark); SELECT CAST(SCOPE_IDENTITY() AS int);", con, tr)
                    cmd.Parameters.AddWithValue("@SupplierID", If(SupplierInfoID Is Nothing OrElse IsDBNull(SupplierInfoID), 1, SupplierInfoID))
                    cmd.Parameters.AddWithValue("@EmployeeID", 当前用户.EmployeeID)
                    cmd.Parameters.AddWithValue("@Now", Now)
                    cmd.Parameters.AddWithValue("@Status", 状态)
                    cmd.Parameters.AddWithValue("@Remark", 备注)
                    orderID = CInt(cmd.ExecuteScalar())
                End Using
                For i = 0 To PidCount - 1
                    If PidI(i) Is Nothing Then Continue For
                    Using cmd As New SqlCommand("INSERT INTO [Purchase Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, PriceSale, Tax, QuantityPerUnit, Quantity) SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Tax, QuantityPerUnit, @Quantity FROM Products WHERE BarCode = @BarCode", con, tr)
                        cmd.Parameters.AddWithValue("@OrderID", orderID)
                        cmd.Parameters.AddWithValue("@Quantity", CDbl(PidC(i)))
                        cmd.Parameters.AddWithValue("@BarCode", PidI(i))
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                Using cmd As New SqlCommand("UPDATE Purchase SET SubTotal = (SELECT SUM(UnitPrice * Quantity) FROM [Purchase Details] WHERE OrderID = @OrderID) WHERE OrderID = @OrderID", con, tr)
                    cmd.Parameters.AddWithValue("@OrderID", orderID)
                    cmd.ExecuteNonQuery()
                End Using
                tr.Commit()
            End Using
        End Using
        If 打开 Then Load_Purcharse_ID = orderID
        Return orderID
    End Function

    ''' <summary>
    ''' The purchase's units into the stock of its products: "ADD" adds them, "ADDDev" (a return)
    ''' takes them off.
    ''' </summary>
    Friend Shared Sub Purchase_Stock_CalcNew(OrderID As Integer, 模式 As String)
        Using con As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("UPDATE Products SET UnitsInStock = ISNULL(UnitsInStock, 0) + @Sign * (SELECT SUM(Quantity) FROM [Purchase Details] WHERE OrderID = @OrderID AND ProductID = Products.ProductID) WHERE ProductID IN (SELECT ProductID FROM [Purchase Details] WHERE OrderID = @OrderID)", con)
            cmd.Parameters.AddWithValue("@Sign", If(模式 = "ADDDev", -1, 1))
            cmd.Parameters.AddWithValue("@OrderID", OrderID)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
End Namespace
