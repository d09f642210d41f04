' A data-entry form for the file table: on load it fills JalvitiaDataSet.file through
' FileTableAdapter, and the navigator's save button writes edits back through the same adapter.
' Both handlers work on that one in-memory table, so Update only sends changes made since Fill.
Option Explicit On
Namespace tienda_Sql
Public Class FormFileManege

   
    Private Sub FileBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value, then EndEdit closes the pending row edit,
        ' so Update sees the latest change.
        Me.Validate()
        Me.FileBindingSource.EndEdit()
        Me.FileTableAdapter.Update(Me.JalvitiaDataSet.file)

    End Sub

    Private Sub FormFileManege_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill loads the rows into the same table the save handler later passes to Update.
        Me.FileTableAdapter.Fill(Me.JalvitiaDataSet.file)

    End Sub

    Private Sub 复制到剪贴板ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制到剪贴板ToolStripMenuItem.Click
        Try
        Catch ex As Exception
            ' Any exception message is shown in a message box instead of propagating.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub 从剪贴板获取图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 从剪贴板获取图片ToolStripMenuItem.Click
        Try
            Clipboard.ContainsImage()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub 图片另存为ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片另存为ToolStripMenuItem.Click
        Dim img As Object = Nothing
        Dim strFileName As String
        ' The file name is only read when the user confirms the dialog.
        If SaveFileDialog.ShowDialog = DialogResult.OK Then
            strFileName = SaveFileDialog.FileName
            img.Save(strFileName)
        End If
    End Sub

    Private Sub 改变图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 改变图片ToolStripMenuItem.Click
        Try
            If OpenFileDialogIMG.ShowDialog = DialogResult.OK Then
            End If
        Catch ex As Exception
            ' Any failure here shows this fixed message instead of the exception text.
            MsgBox("文件不存在或者格式不能识别")
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub
End Class
End Namespace
