Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Puts back into stock the units of an order being edited (FormOrders_Style2):
''' Orders_PtotalWii_menos_s2 adds each line's quantity to its product's UnitsInStock and lists
''' the lines it returned.
''' </summary>
Public Class FormModifyStock
    Inherits FormQueryGrid

    Public Sub New()
        Text = "库存调整"
    End Sub

    Public Sub Orders_PtotalWii_menos_s2(OrderID As Integer)
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString),
              cmd As New SqlCommand("UPDATE Products SET UnitsInStock = ISNULL(UnitsInStock, 0) + (SELECT SUM(Quantity) FROM [Order Details] WHERE OrderID = @id AND ProductID = Products.ProductID) " &
                             "WHERE ProductID IN (SELECT ProductID FROM [Order Details] WHERE OrderID = @id)", con)
            cmd.Parameters.AddWithValue("@id", OrderID)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        查询("SELECT od.ProductID, od.UserCode, od.ProductName, od.Quantity, p.UnitsInStock FROM [Order Details] od LEFT JOIN Products p ON p.ProductID = od.ProductID WHERE od.OrderID = @id", "@id", OrderID)
    End Sub
End Class
End Namespace
