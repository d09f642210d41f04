' Windows form listing pre-barcode rows for purchases in a grid, filled with all rows or with one
' purchase's rows. Saving validates the focused control and ends the pending edit before the table
' adapter writes the dataset table back.
Namespace tienda_Sql
Public Class FormPucharsePreBarcodeLoad

    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub PuechasePreBarcodeBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PuechasePreBarcodeBindingNavigatorSaveItem.Click
        ' Runs the shared validation on the active control first, so the value still being typed
        ' is committed before EndEdit.
        Me.Validate()
        Me.PuechasePreBarcodeBindingSource.EndEdit()
        Me.PuechasePreBarcodeTableAdapter.Update(Me.JalvitiaDataSet.PuechasePreBarcode)

    End Sub

    Private Sub FormPucharsePreBarcodeLoad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.PuechasePreBarcodeTableAdapter.Fill(Me.JalvitiaDataSet.PuechasePreBarcode)
    End Sub


    Public Sub load1(PuchaseID As Integer)
        ' Filters by the given purchase ID, passed as a nullable integer to match the adapter
        ' query's parameter.
        Me.PuechasePreBarcodeTableAdapter.FillByPuchaseID(Me.JalvitiaDataSet.PuechasePreBarcode, New System.Nullable(Of Integer)(CType(PuchaseID, Integer)))

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each click inverts both settings, so the navigator and grid keep the same relative state
        ' they started with.
        PuechasePreBarcodeBindingNavigator.Enabled = Not PuechasePreBarcodeBindingNavigator.Enabled
        PuechasePreBarcodeDataGridView.ReadOnly = Not PuechasePreBarcodeDataGridView.ReadOnly
    End Sub
End Class
End Namespace
