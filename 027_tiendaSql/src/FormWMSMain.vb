' Main menu form that only opens other forms and keeps no state of its own. Each working menu
' handler calls Show on another form's default instance, so clicking again reuses that form rather
' than creating a second copy.
Namespace tienda_Sql
Public Class FormWMSMain
    Private Sub 设置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 设置ToolStripMenuItem.Click
        ' Any exception from showing the form is caught and reported with a generic message box,
        ' and the exception details are discarded.
        Try
            FormStockAdmin.Show()
        Catch ex As Exception
            MsgBox("错误")
        End Try


    End Sub

    Private Sub 收货ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 收货ToolStripMenuItem.Click
        Try
            FormAddStock.Show()
        Catch ex As Exception
            MsgBox("错误")
        End Try


    End Sub

    Private Sub 堆叠区ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub 在库管理ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在库管理ToolStripMenuItem.Click
    End Sub

    ''库位: the locations (StockName) are made and named here.
    Private Sub 库位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 库位ToolStripMenuItem.Click
        ' No Try block here, so an exception from opening the form escapes the click handler.
        FormStockName.Show()
    End Sub

    Private Sub 商品ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FormProduct.Show()
    End Sub

    Private Sub FormWMSMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub 移动ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 移动ToolStripMenuItem.Click


    End Sub

    Private Sub 查询ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询ToolStripMenuItem.Click
        FormStockSQL.Show()
    End Sub
End Class
End Namespace
