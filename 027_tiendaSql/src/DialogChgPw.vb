Namespace tienda_Sql
''' <summary>
''' Asks for the employee's password before an export (FormAdvReport, FormOrdersList): the
''' caller compares MaskedTextBoxPW with the password after OK.
''' </summary>
Public Class DialogChgPw
    Inherits System.Windows.Forms.Form

    Friend WithEvents MaskedTextBoxPW As New MaskedTextBox With {.UseSystemPasswordChar = True, .Dock = DockStyle.Top}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
    Friend WithEvents Cancel_Button As New Button With {.Text = "取消", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "密码"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(260, 70)
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.AddRange({Cancel_Button, OK_Button})
        Controls.Add(buttons)
        Controls.Add(MaskedTextBoxPW)
        AcceptButton = OK_Button
        CancelButton = Cancel_Button
    End Sub
End Class
End Namespace
