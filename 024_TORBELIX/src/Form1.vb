''' <summary>
''' Loads the ptype table into the form's dataset when the form opens, and the save routine commits
''' pending edits with Validate and EndEdit before UpdateAll writes the changes back; a toolbar
''' button opens Form2.
''' </summary>
Public Class Form1

    Private Sub PtypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PtypeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CaldarixDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PtypeTableAdapter.Fill(Me.CaldarixDataSet.ptype)

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Form2.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
