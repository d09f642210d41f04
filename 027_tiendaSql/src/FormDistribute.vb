' Lists the OrderID of every order passing the distribute filter in CheckedListBox1; form load and
' the menu item both rebuild it through distributelist.
Namespace tienda_Sql
Public Class FormDistribute
    Private Sub FormDistribute_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        distributelist()
    End Sub

    Private Sub 分发中的单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 分发中的单据ToolStripMenuItem.Click
        distributelist()
    End Sub

    Private Sub distributelist()
        ' Errors are swallowed, leaving the list empty or partly filled.
        Try
            ' Clearing first stops repeated refreshes from duplicating IDs.
            CheckedListBox1.Items.Clear()


            Dim sql_str As String = ""
            sql_str = "SELECT OrderID, OrderDate,fjson FROM  Orders WHERE  dbo.fn_parsejson(fjson, N'distribute')='True' ORDER BY OrderID"

            ' The string that AdvJSON returns, not the literal above, is what runs.
            sql_str = AdvJSON(sql_str, True)

            '执行sql 
            Using MyConA As SqlClient.SqlConnection = New SqlClient.SqlConnection(ConPublic.ConnectionString)
            MyConA.Open()
            Dim MyComA As SqlClient.SqlCommand
            MyComA = New SqlClient.SqlCommand(sql_str, MyConA)
            Dim MyReadA As SqlClient.SqlDataReader
            MyReadA = MyComA.ExecuteReader

            While MyReadA.Read
                ' Null IDs are skipped; only column 0 is read, as Int32.
                If Not MyReadA.IsDBNull(0) Then
                    CheckedListBox1.Items.Add(MyReadA.GetInt32(0))
                End If

            End While
            MyConA.Close()
            MyConA.Dispose()
            End Using
        Catch ex As Exception
            '错误有时候不要紧
        End Try
    End Sub
End Class
End Namespace
