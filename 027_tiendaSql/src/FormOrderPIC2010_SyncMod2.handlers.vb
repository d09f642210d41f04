Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Class FormOrderPIC2010_SyncMod2

    ''' <summary>
    ''' The sites to choose from (RemoteStrs) and what the syncs work with: the chosen site's
    ''' connection, the stopwatch and the program's log.
    ''' </summary>
    Private Sub FormOrderPIC2010_SyncMod2_Load(sender As Object, e As EventArgs) Handles Me.Load
        con = New SqlClient.SqlConnection()
        con2 = New SqlClient.SqlConnection()
        watch = New Stopwatch()
        _log = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()
        RemoteStrsTableAdapter.Fill(JalvitiaDataSet.RemoteStrs)
    End Sub

    Private Sub 强制同步类别ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 强制同步类别ToolStripMenuItem1.Click
        强制同步类别()
    End Sub

    ''' <summary>The site's 导入 button (Column3), as on FormRemoteSync: that site's categories and suppliers come in.</summary>
    Private Sub RemoteStrsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RemoteStrsDataGridView.CellContentClick
        If e.RowIndex >= 0 AndAlso RemoteStrsDataGridView.Columns(e.ColumnIndex) Is Column3 Then sync()
    End Sub

End Class
End Namespace
