' Opens FormCustomer as a modal dialog, then shows its id_from_Customer_list and reminds the user
' how to pick a customer when that id is zero, before closing the dialog.
Namespace tienda_Sql
Public Class FormCustomerSQLforPID

    Private Sub ButtonClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClient.Click
        Try

            FormCustomer.ShowDialog()

            Try
                MsgBox(FormCustomer.id_from_Customer_list)
                ' A non-numeric id makes CInt throw; the inner handler shows that message, and
                ' FormCustomer.Close still runs afterwards.
                If CInt(FormCustomer.id_from_Customer_list) = 0 Then
                    MsgBox("请按回车选择客户")
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            FormCustomer.Close()
        Catch exs As Exception
            MessageBox.Show(exs.Message)
        End Try
    End Sub
End Class
End Namespace
