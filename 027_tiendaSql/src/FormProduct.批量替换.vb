Imports System.Data.SqlClient

Namespace tienda_Sql
Partial Class FormProduct
    ''' <summary>
    ''' Changes the products selected in the list (FormRepalceProductName): 设置 is the SET part
    ''' (column = expression); 起始/结尾, when given, keep it to the names that begin/end with that
    ''' text. With 确认 the user is asked first.
    ''' </summary>
    Friend Sub 批量替换(ByVal 设置 As String, ByVal 起始 As String, ByVal 结尾 As String, ByVal 确认 As Boolean)
        Dim ids As New List(Of String)
        For Each r As DataGridViewRow In ProductsDataGridView.SelectedRows
            ids.Add(CLng(r.Cells("ProductID").Value).ToString)
        Next
        If ids.Count = 0 Then Exit Sub
        If 确认 AndAlso MsgBox(设置, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Using cnn As New SqlConnection(ConPublic.ConnectionString),
              cmd As New SqlCommand("UPDATE Products SET " & 设置 & " WHERE ProductID IN (" & String.Join(",", ids) & ")", cnn)
            If 起始 IsNot Nothing Then
                cmd.CommandText &= " AND ProductName LIKE @起始"
                cmd.Parameters.AddWithValue("@起始", 起始 & "%")
            End If
            If 结尾 IsNot Nothing Then
                cmd.CommandText &= " AND ProductName LIKE @结尾"
                cmd.Parameters.AddWithValue("@结尾", "%" & 结尾)
            End If
            cnn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
End Namespace
