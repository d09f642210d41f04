Public Class Form4

    Private Sub BtypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtypeBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commit the current row's edit to the DataSet first, otherwise UpdateAll would not save
        ' it.
        Me.BtypeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CaldarixDataSet)

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid shows none of the rows its binding source gets while it is bound: bound after the fill.
        BtypeDataGridView.DataSource = Nothing
        Me.BtypeTableAdapter.Fill(Me.CaldarixDataSet.btype)
        BtypeDataGridView.DataSource = BtypeBindingSource

    End Sub
End Class
