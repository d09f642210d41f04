Imports System.Data.SqlClient
Imports DORVOLIO

Namespace tienda_Sql
Partial Public Class 单据输入处理

    ''' <summary>
    ''' The price of a new line: with CusPriceTrack (启用价格跟踪) the price the sale's customer paid
    ''' last for the product (his latest paid sale with it) takes the place of PriceP; the walk-in
    ''' customer (1) keeps PriceP.
    ''' </summary>
    Friend Sub 处理价格跟踪(Row As DataGridViewCellCollection, ByRef PriceP As Decimal)
        If Not My.Settings.CusPriceTrack OrElse Not IsNumeric(_销售.Label_CID.Text) OrElse CInt(_销售.Label_CID.Text) = 1 Then Exit Sub
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("SELECT TOP 1 d.UnitPrice FROM [Order Details] d INNER JOIN Orders o ON o.OrderID = d.OrderID WHERE o.CustomerID = @CustomerID AND d.ProductID = @ProductID AND o.Status = N'已结账' ORDER BY o.OrderDate DESC, d.ID DESC", con)
                cmd.Parameters.AddWithValue("@CustomerID", CInt(_销售.Label_CID.Text))
                cmd.Parameters.AddWithValue("@ProductID", Row("ProductID_Orders").ToDecimal(0))
                Dim 上次 = cmd.ExecuteScalar()
                If 上次 IsNot Nothing AndAlso Not IsDBNull(上次) Then PriceP = Convert.ToDecimal(上次)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The product's units in stock ({units, "True" when it has stock kept by warehouse location})
    ''' for the line RowID of quantity 数量.
    ''' </summary>
    Friend Function CheckStock(ProductID As Integer, 数量 As Decimal, RowID As Integer) As String()
        Using con As New SqlConnection(ConPublic.ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("SELECT COUNT(*), ISNULL(SUM(Units), 0) FROM Stock WHERE ProductID = @ProductID", con)
                cmd.Parameters.AddWithValue("@ProductID", ProductID)
                Using r = cmd.ExecuteReader()
                    r.Read()
                    Return {Convert.ToString(r.GetValue(1)), (Convert.ToInt32(r.GetValue(0)) > 0).ToString()}
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A quantity typed in the line: empty or not a number gives 1; below zero it is kept only
    ''' with SalesNegativeQty.
    ''' </summary>
    Friend Sub 编辑完成校验数量(RowIndex As Integer)
        Dim c = _销售.单据DGV.Rows(RowIndex).Cells("Quantity_Orders")
        If Not IsNumeric(c.Value) OrElse CDec(c.Value) = 0 Then
            设置CELL(c, 1, False, False)
        ElseIf CDec(c.Value) < 0 AndAlso Not My.Settings.SalesNegativeQty Then
            设置CELL(c, -CDec(c.Value), False, False)
        End If
    End Sub

End Class
End Namespace
