' Loads products through ProductsRemoteTableAdapter.FindSQL with the "%PUNTO%" argument, then
' refetches that table after each add or edit made through ModuleMain.商品编辑 so the grid shows the
' change. Any exception is shown in a message box instead of being thrown.
Namespace tienda_Sql
Public Class FormCusPuntoProduct
    Private Sub FormCusPuntoProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Try
            Me.ProductsRemoteTableAdapter.FindSQL(Me.JalvitiaDataSet.ProductsRemote, "%PUNTO%")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
    End Sub

    Private Sub 添加ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 添加ToolStripMenuItem.Click
        Try
            ' Called with no identifiers and True, unlike the edit handler, which passes the
            ' selected row's values and False.
            ModuleMain.商品编辑(Nothing, Nothing, Nothing, True)
            Me.ProductsRemoteTableAdapter.FindSQL(Me.JalvitiaDataSet.ProductsRemote, "%PUNTO%")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
    End Sub

    Private Sub 编辑ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 编辑ToolStripMenuItem.Click
        Try
            ' With no current cell, CurrentCell is Nothing, so reading RowIndex throws; the Catch
            ' shows the error and the refetch is skipped.
            ModuleMain.商品编辑(ProductsDataGridView.Rows(ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode1")?.Value?.ToString, ProductsDataGridView.Rows(ProductsDataGridView.CurrentCell.RowIndex).Cells("ProductID1")?.Value?.ToString, Nothing, False)
            Me.ProductsRemoteTableAdapter.FindSQL(Me.JalvitiaDataSet.ProductsRemote, "%PUNTO%")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
    End Sub
End Class
End Namespace
