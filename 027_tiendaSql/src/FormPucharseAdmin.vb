Namespace tienda_Sql
Public Class FormPucharseAdmin

    ''' <summary>
    ''' Validate and EndEdit commit the grid's pending edit so Update sees it. This saves only order
    ''' rows; lines are saved with their own button.
    ''' </summary>
    Private Sub PurchaseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.PurchaseBindingSource.EndEdit()
        Me.PurchaseTableAdapter.Update(Me.JalvitiaDataSet.Purchase)

    End Sub

    Private Sub FormPucharseAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Purchase_DetailsTableAdapter.Fill(Me.JalvitiaDataSet.Purchase_Details)
        Me.PurchaseTableAdapter.Fill(Me.JalvitiaDataSet.Purchase)

    End Sub

    ''' <summary>
    ''' Same steps, but for order lines only.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Me.Validate()
        Me.Purchase_DetailsBindingSource.EndEdit()
        Me.Purchase_DetailsTableAdapter.Update(Me.JalvitiaDataSet.Purchase_Details)

    End Sub
End Class
End Namespace
