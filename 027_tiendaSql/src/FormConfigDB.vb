' Fills the TransString dataset table when the form loads and, on the navigator's save click,
' commits pending edits and writes the changes back through the table adapter.
Namespace tienda_Sql
Public Class FormConfigDB
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub TransStringBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransStringBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit must come before Update, or the row still being edited is not yet in the table
        ' and is not saved.
        Me.TransStringBindingSource.EndEdit()
        Me.TransStringTableAdapter.Update(Me.JalvitiaDataSet.TransString)

    End Sub

    Public Sub New()
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub FormConfigDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TransStringTableAdapter.Fill(Me.JalvitiaDataSet.TransString)

    End Sub
End Class
End Namespace
