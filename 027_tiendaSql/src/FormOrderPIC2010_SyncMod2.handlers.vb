Namespace tienda_Sql
Partial Class FormOrderPIC2010_SyncMod2

    Private Sub 强制同步类别ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 强制同步类别ToolStripMenuItem1.Click
        强制同步类别()
    End Sub

End Class
End Namespace
