' Loads one product's row into JalvitiaDataSet.Products1 through loadpic, by id.
Namespace tienda_Sql
Public Class FormProductImg


    Private Sub FormProductImg_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Sub loadpic(pid As Integer)
        Try
            ' Fill errors are shown to the user, not thrown.
            Me.Products1TableAdapter.Fill(Me.JalvitiaDataSet.Products1, pid)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
