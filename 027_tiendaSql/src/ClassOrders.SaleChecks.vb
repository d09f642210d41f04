Imports System.Data.SqlClient
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Friend Class ClassOrders

    ''' <summary>The program's global values (its settings) for the sale's tickets.</summary>
    Friend Shared ReadOnly Property _公共 As DORVOLIO.Services.GlobalValue
        Get
            Return App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        End Get
    End Property

    ''' <summary>
    ''' The DTO voucher (vale) a sale earns: with OrderUseAllDto, OrderAllDtoPersent % of what was
    ''' paid other than by a voucher (小计 less 其他付款), counting only the lines without a star
    ''' when OrderValeNoIncStarProducts. 0 when the sale earns none.
    ''' </summary>
    Friend Shared Function CheckVale(小计 As Decimal, 其他付款 As Decimal, 不带星号产品合计 As Decimal) As Decimal
        If Not My.Settings.OrderUseAllDto OrElse 小计 <= 0 Then Return 0
        Dim 基数 = If(My.Settings.OrderValeNoIncStarProducts, Math.Min(不带星号产品合计, 小计), 小计) - 其他付款
        If 基数 <= 0 Then Return 0
        Return Math.Round(基数 * My.Settings.OrderAllDtoPersent / 100, 2)
    End Function

    ''' <summary>
    ''' True when the sale must not be written now: it is locked (IsLockOrder), or another machine
    ''' holds it while paying (its status is 锁定中 with that machine's name).
    ''' </summary>
    Friend Shared Function IsLockOrderSaveCHK(OrderID As Object) As Boolean
        If IsLockOrder(OrderID) Then Return True
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("SELECT Status FROM Orders WHERE OrderID = @OrderID", con)
                cmd.Parameters.AddWithValue("@OrderID", OrderID)
                Dim s = Convert.ToString(cmd.ExecuteScalar())
                Return s.StartsWith("锁定中") AndAlso s <> "锁定中" & Environment.MachineName
            End Using
        End Using
    End Function
End Class
End Namespace
