Namespace tienda_Sql
Public Class FormCustomerDB

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub FormCustomerDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.JalvitiaDataSet.Customers)

    End Sub

    Private Sub CustomersBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell and row edits to the table;
        ' otherwise Update misses the last change.
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.CustomersTableAdapter.Update(Me.JalvitiaDataSet.Customers)

    End Sub

End Class
End Namespace
