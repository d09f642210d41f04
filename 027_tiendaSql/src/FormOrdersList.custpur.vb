Imports System.Data.SqlClient

Namespace tienda_Sql
Partial Public Class FormOrdersList
    ''' <summary>
    ''' The documents of one customer, the newest first, as the customer screens (FormCustomerSum,
    ''' FormCusTotalFix) open the list for the customer picked there.
    ''' </summary>
    Friend Sub load_cid(cid As Integer)
        JalvitiaDataSet.Orders.Clear()
        ' The list's own columns (those it works out itself, as NeedPay, are left to it).
        Dim columnas = String.Join(", ", JalvitiaDataSet.Orders.Columns.Cast(Of DataColumn).Where(Function(c) c.Expression = "").Select(Function(c) "[" & c.ColumnName & "]"))
        Using da As New SqlDataAdapter("SELECT " & columnas & " FROM Orders WHERE CustomerID = @cid ORDER BY OrderID DESC", ConPublic.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@cid", cid)
            da.Fill(JalvitiaDataSet.Orders)
        End Using
        LabelCustomer.Text = cid.ToString()
    End Sub
End Class
End Namespace
