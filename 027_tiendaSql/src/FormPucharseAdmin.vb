Namespace tienda_Sql
Public Class FormPucharseAdmin

    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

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
        ' Mono's grid shows none of the rows filled into its table once it is bound, and takes the fill with its new row
        ' current as a new purchase: it is unbound for the fill and bound again.
        PurchaseDataGridView.DataSource = Nothing
        Me.Purchase_DetailsTableAdapter.Fill(Me.JalvitiaDataSet.Purchase_Details)
        Me.PurchaseTableAdapter.Fill(Me.JalvitiaDataSet.Purchase)
        PurchaseDataGridView.DataSource = PurchaseBindingSource
    End Sub

    ''' <summary>The lines grid shows the lines of the purchase picked (ModuleMain.显示子行).</summary>
    Private Sub PurchaseBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles PurchaseBindingSource.CurrentChanged
        显示子行(Purchase_DetailsDataGridView, Purchase_DetailsBindingSource, PurchaseBindingSource.Current, "FK_Purchase Details_Purchase")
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
