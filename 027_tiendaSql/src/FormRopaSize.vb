Namespace tienda_Sql
Public Class FormRopaSize
    Private Sub FormRopaSize_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' The grid is bound again after the fill (Mono's grid shows no rows filled after binding, and a click into it
        ' took an empty row and ended the program), as FormOrderPic2013 does.
        SizeDataGridView.DataSource = Nothing
        Try
            Me.SizeTableAdapter.Fill(Me.JalvitiaDataSet.Size)
        Catch ex As Exception
            ' Retried once; a second failure is reported and the form still opens.
            Try
                Me.SizeTableAdapter.Fill(Me.JalvitiaDataSet.Size)
            Catch ex1 As Exception
                MsgBox(ex1.Message)
            End Try
        End Try
        SizeDataGridView.DataSource = SizeBindingSource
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
            ' them Update would miss the last change (Mono's Validate does nothing: the grid ends its edit itself, as
            ' 颜色's save does); the grid then shows its rows again from the table (Mono's grid showed the row
            ' committed here twice, and the next size went into that copy).
            Me.Validate()
            SizeDataGridView.EndEdit()
            Me.SizeBindingSource.EndEdit()
            Me.SizeBindingSource.ResetBindings(False)
            Me.SizeTableAdapter.Update(Me.JalvitiaDataSet.Size)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace
