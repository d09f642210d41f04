Namespace tienda_Sql
Partial Public Class FormMainMenu

    ' Out of the build with FormPreBarcodeMain (build/handlers027.props).
    Private Sub 成品条码库ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 成品条码库ToolStripMenuItem.Click
        FormPreBarcodeMain.ShowDialog()
    End Sub

End Class
End Namespace
