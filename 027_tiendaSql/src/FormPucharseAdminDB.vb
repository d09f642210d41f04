' Windows form for editing purchases and their detail lines, held in one shared dataset that both
' tables are filled into on load. Each table has its own save button, which validates, commits the
' pending edit and then writes that table's changes back through its adapter.
Namespace tienda_Sql
Public Class FormPucharseAdminDB

    Private Sub PurchaseBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PurchaseBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row still being edited so that Update sees it.
        Me.PurchaseBindingSource.EndEdit()
        Me.PurchaseTableAdapter.Update(Me.JalvitiaDataSet.Purchase)

    End Sub
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Runs after InitializeComponent, because the controls must already exist.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub FormPucharseAdminDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Purchase_DetailsTableAdapter.Fill(Me.JalvitiaDataSet.Purchase_Details)
        Me.PurchaseTableAdapter.Fill(Me.JalvitiaDataSet.Purchase)

    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Me.Validate()
        Me.Purchase_DetailsBindingSource.EndEdit()
        ' Saves only detail rows; purchase edits need the other save button.
        Me.Purchase_DetailsTableAdapter.Update(Me.JalvitiaDataSet.Purchase_Details)

    End Sub
End Class
End Namespace
