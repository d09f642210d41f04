Namespace tienda_Sql
''' <summary>
''' Edits the extra barcodes a product keeps in its remark (FormProductDetails, FormProductEditor20):
''' one per line; Remark keeps the text as it was, OK hands RemarkRichTextBox back.
''' </summary>
Public Class DialogMultiBarcodes
    Inherits System.Windows.Forms.Form

    Public Remark As String = ""
    Friend WithEvents RemarkRichTextBox As New RichTextBox With {.Dock = DockStyle.Fill}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
    Friend WithEvents Cancel_Button As New Button With {.Text = "取消", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "多条码"
        Size = New Size(360, 360)
        StartPosition = FormStartPosition.CenterParent
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.AddRange({Cancel_Button, OK_Button})
        Controls.Add(RemarkRichTextBox)
        Controls.Add(buttons)
        CancelButton = Cancel_Button
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        RemarkRichTextBox.Text = Remark
    End Sub
End Class
End Namespace
