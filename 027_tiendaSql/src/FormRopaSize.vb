Namespace tienda_Sql
Public Class FormRopaSize
    Private Sub FormRopaSize_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Try
            Me.SizeTableAdapter.Fill(Me.JalvitiaDataSet.Size)
        Catch ex As Exception
            ' Retried once; a second failure is ignored and the form still opens.
            Try
                Me.SizeTableAdapter.Fill(Me.JalvitiaDataSet.Size)
            Catch ex1 As Exception

            End Try
        End Try
    End Sub

    Private Sub ButtonSize_Click(sender As Object, e As EventArgs)
        '保存
        Try
            Me.Validate()
            Me.SizeBindingSource.EndEdit()
            Me.SizeTableAdapter.Update(Me.JalvitiaDataSet.Size)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ColorBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ColorBindingNavigatorSaveItem.Click
        '保存
        Try
            ' Validate and EndEdit push the cell still being edited into the Size table; without
            ' them Update would miss the last change.
            Me.Validate()
            Me.SizeBindingSource.EndEdit()
            Me.SizeTableAdapter.Update(Me.JalvitiaDataSet.Size)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace
