Namespace tienda_Sql
Partial Public Class FormMainMenu

    Private Sub 成品条码库ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 成品条码库ToolStripMenuItem.Click
        FormPreBarcodeMain.ShowDialog()
    End Sub

End Class
End Namespace
