' Dialog backed by the Config table: loading adapts the controls to high-DPI and fills the
' dataset, and either button only sets DialogResult and closes.
Namespace tienda_Sql
Public Class DialogSelEmp

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub DialogSelEmp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '在当前高分屏状态下，窗体不能放大，只好动用动态控制
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Runs on each load, so the Config data is read from the database again every time the
        ' dialog opens.
        ConfigTableAdapter.Fill(JalvitiaDataSet.Config)
    End Sub
End Class
End Namespace
