Namespace tienda_Sql
''' <summary>
''' The program's own message box (ModuleMain.MsgBoxDS): a text, up to five buttons and an
''' optional check box and password box. OK and Cancel give OK and Cancel; Button2 gives Abort,
''' Button3 Retry and Button4 Ignore, which MsgBoxDS turns into its 对话框结果 keys. With
''' TimerCountDown on, OK is pressed after ten seconds.
''' </summary>
Public Class DialogBakup
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Vertical}
    Friend WithEvents OK_Button As New Button With {.DialogResult = DialogResult.OK, .AutoSize = True}
    Friend WithEvents Cancel_Button As New Button With {.DialogResult = DialogResult.Cancel, .AutoSize = True}
    Friend WithEvents Button2 As New Button With {.DialogResult = DialogResult.Abort, .AutoSize = True}
    Friend WithEvents Button3 As New Button With {.DialogResult = DialogResult.Retry, .AutoSize = True}
    Friend WithEvents Button4 As New Button With {.DialogResult = DialogResult.Ignore, .AutoSize = True}
    Friend WithEvents CheckBox1 As New CheckBox With {.Text = "不再提示", .AutoSize = True}
    Friend WithEvents MaskedTextBoxPW As New MaskedTextBox With {.UseSystemPasswordChar = True, .Width = 120}
    Friend WithEvents TimerCountDown As New Timer With {.Interval = 1000}
    Private 剩余秒 As Integer = 10

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        Size = New Size(420, 232)
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.AddRange({Cancel_Button, OK_Button, Button4, Button3, Button2, MaskedTextBoxPW, CheckBox1})
        Controls.Add(TextBox1)
        Controls.Add(buttons)
        AcceptButton = OK_Button
        CancelButton = Cancel_Button
    End Sub

    Private Sub TimerCountDown_Tick(sender As Object, e As EventArgs) Handles TimerCountDown.Tick
        剩余秒 -= 1
        Text = Text.Split("("c)(0) & "(" & 剩余秒 & ")"
        If 剩余秒 <= 0 Then
            TimerCountDown.Enabled = False
            OK_Button.PerformClick()
        End If
    End Sub

    Private Sub DialogBakup_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        TimerCountDown.Enabled = False
    End Sub
End Class
End Namespace
