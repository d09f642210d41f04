Namespace tienda_Sql
Public Class FormJiXiaoPing


    Private Sub FormJiXiaoPing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clicking the add button starts a new record, which the serial and date labels then show.
        Me.BindingNavigatorAddNewItem.PerformClick()
        add_clume()
    End Sub
    Private Sub add_clume()
        ' The grid has no columns of its own: one is made here, and each value lands in it.
        Me.DataGridView1.ColumnCount = 1
        Me.DataGridView1.Rows.Add("jojojo1")
        Me.DataGridView1.Rows.Add("jojojo2")
        Me.DataGridView1.Rows.Add("jojojo3")
        Me.DataGridView1.Rows.Add("jojojo4")
        Me.DataGridView1.Rows.Add("jojojo5")
        Me.DataGridView1.Rows.Add("jojojo6")

    End Sub
End Class
End Namespace
