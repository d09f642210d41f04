Imports System.Data.SqlClient
Imports DORVOLIO.Services

Namespace DORVOLIO.vb
''' <summary>
''' Purchases of the import screens (FormSageMain, FormAppSqlite): a new purchase and its lines, on the
''' program's database, as OrdersOld does for the sales.
''' </summary>
Public Class PurchaseOld
    Private ReadOnly log As POSLogService

    Public Sub New(log As POSLogService)
        Me.log = log
    End Sub

    ''' <summary>
    ''' Adds a purchase dated now, by the user logged in, from the supplier 供应商 (the first when
    ''' empty), with 备注 and the import's reference 参考号 as its remark and 状态 as its status; gives
    ''' its OrderID. 附加 is taken as the callers pass it and not used here.
    ''' </summary>
    Public Function NewPucharse(备注 As String, 供应商 As Object, 参考号 As String, 状态 As String, 附加 As Object) As Integer
        Using con As New SqlConnection(tienda_Sql.ModuleMain.ConPublic.ConnectionString),
              cmd As New SqlCommand("INSERT INTO Purchase (SupplierID, EmployeeID, OrderDate, OrderTime, Status, Remark) VALUES (@SupplierID, @EmployeeID, @Now, @Now, @Status, @Remark); SELECT CAST(SCOPE_IDENTITY() AS int);", con)
            cmd.Parameters.AddWithValue("@SupplierID", If(供应商 Is Nothing OrElse 供应商.ToString() = "", 1, 供应商))
            cmd.Parameters.AddWithValue("@EmployeeID", tienda_Sql.ModuleMain.当前用户.EmployeeID)
            cmd.Parameters.AddWithValue("@Now", Now)
            cmd.Parameters.AddWithValue("@Status", If(状态, ""))
            cmd.Parameters.AddWithValue("@Remark", (If(备注, "") & " [批次]" & 参考号).Trim())
            con.Open()
            Dim id = CInt(cmd.ExecuteScalar())
            log?.buy(id, "[批次]" & 参考号)
            Return id
        End Using
    End Function

    ''' <summary>
    ''' Adds a line to the purchase: the product whose bar code or user code is code, quantity of it at
    ''' price, less 折扣 per cent, at the tax 税率 (the product's own when 0). Throws when no product has
    ''' the code. 备注 is taken as the callers pass it and not used here.
    ''' </summary>
    Public Sub SavePucharseDetails(orderID As Integer, code As String, quantity As Integer, 折扣 As Double, 税率 As Double, price As Decimal, 备注 As String)
        Using con As New SqlConnection(tienda_Sql.ModuleMain.ConPublic.ConnectionString),
              cmd As New SqlCommand("INSERT INTO [Purchase Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, Quantity, Discount, Tax) " &
                "SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, @UnitPrice, @Quantity, @Discount, CASE WHEN @Tax = 0 THEN Tax ELSE @Tax END FROM Products " &
                "WHERE BarCode = @Code OR UserCode = @Code ORDER BY CASE WHEN BarCode = @Code THEN 0 ELSE 1 END", con)
            cmd.Parameters.AddWithValue("@OrderID", orderID)
            cmd.Parameters.AddWithValue("@UnitPrice", price)
            cmd.Parameters.AddWithValue("@Quantity", quantity)
            cmd.Parameters.AddWithValue("@Discount", 折扣)
            cmd.Parameters.AddWithValue("@Tax", 税率)
            cmd.Parameters.AddWithValue("@Code", If(code, ""))
            con.Open()
            If cmd.ExecuteNonQuery() = 0 Then Throw New ArgumentException("No product " & code)
        End Using
    End Sub
End Class
End Namespace
