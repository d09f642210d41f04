' Shows the PuechasePreBarcode rows for the id in pid, loaded when the form opens, and saves edits
' to the database on OK; Cancel and Escape close without saving.
Namespace tienda_Sql
Public Class FormPreBarcodeLog
    ''' <summary>
    ''' Set this before the form is shown, because Load fills the table by this id.
    ''' </summary>
    Public pid As Integer
    Private Sub PuechasePreBarcodeBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.PuechasePreBarcodeBindingSource.EndEdit()
        Me.PuechasePreBarcodeTableAdapter.Update(Me.JalvitiaDataSet.PuechasePreBarcode)

    End Sub

    Private Sub FormPreBarcodeLog_Load(sender As Object, e As EventArgs) Handles Me.Load
        EnableFormatting(Me)
        BindCheckState(SaleCheckBox)

        Me.PuechasePreBarcodeTableAdapter.FillByID(Me.JalvitiaDataSet.PuechasePreBarcode, pid)

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' Validate and EndEdit push the pending edit into the dataset first, so Update also saves
        ' the last value typed.
        Me.Validate()
        Me.PuechasePreBarcodeBindingSource.EndEdit()
        Me.PuechasePreBarcodeTableAdapter.Update(Me.JalvitiaDataSet.PuechasePreBarcode)
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub FormPreBarcodeLog_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
End Namespace
