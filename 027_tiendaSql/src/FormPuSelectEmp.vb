' Shows the Config employees in a grid that is filled when the form loads; the button copies the
' chosen employee into FormPurchase's labels and closes the form.
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Namespace tienda_Sql
Public Class FormPuSelectEmp
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            '返回
            Dim EmployeeID As String = "[" & ConfigDataGridView.Rows(ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID1").Value.ToString & "]" & ConfigTableAdapter.ScalarQueryUID(Convert.ToInt32(ConfigDataGridView.Rows(ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID1").Value))
            FormPurchase.Label9.Text = EmployeeID
            ' The bare ID goes to a separate label, with no brackets.
            FormPurchase.LabelLabelEmployeeID.Text = ConfigDataGridView.Rows(ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID1").Value.ToString
            Me.Close()
        Catch ex As Exception
            ' Any error, such as having no current cell, is shown and the form stays open.
            MsgBox("ERR " & ex.Message)
        End Try
    End Sub

    Private Sub FormPuSelectEmp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A failed log write is ignored, so the grid still fills.
            _log.sale(0, $"--------------{ModuleMain.PCNameAndUid()}[系统操作] 销售，选择营业员", 9999D)
        Catch ex As Exception

        End Try
        Me.ConfigTableAdapter.Fill(Me.JalvitiaDataSet.Config)
    End Sub
End Class
End Namespace
