Imports System.Threading

Namespace tienda_Sql
Partial Class FormRemoteSync

    ' The buttons run the form's own routines on a background thread, as RemoteStrsDataGridView's
    ' columns and 连接ToolStripMenuItem do.

    Private Sub ButtonDownload_Click(sender As Object, e As EventArgs) Handles ButtonDownload.Click
        连接ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ButtonLoad_Click(sender As Object, e As EventArgs) Handles ButtonLoad.Click
        Dim MyThread As Thread = New Thread(New ThreadStart(AddressOf loadp))
        MyThread.IsBackground = True
        MyThread.Start()
    End Sub

    ''' <summary>
    ''' "将下载的数据导入到本地": the downloaded rows go to this shop's database.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim MyThread As Thread = New Thread(New ThreadStart(AddressOf Save_to_local))
        MyThread.IsBackground = True
        MyThread.Start()
    End Sub

    ''' <summary>
    ''' "选下载的数据上传到选定点" / "同步到选定点": the downloaded rows go to the site chosen in
    ''' RemoteStrsDataGridView.
    ''' </summary>
    Private Sub ToolStripButtonExport_Click(sender As Object, e As EventArgs) Handles ToolStripButtonExport.Click, ButtonTestConnect.Click
        Dim MyThread As Thread = New Thread(New ThreadStart(AddressOf Sync_to_local))
        MyThread.IsBackground = True
        MyThread.Start()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click, ToolStripButton1.Click, ToolStripButton3.Click
        Call New FormRemoteSync().Show()
    End Sub

End Class
End Namespace
