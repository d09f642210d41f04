' Time-code check: loading shows the current time as a code, and OK returns DialogResult.OK only
' when the typed text matches it exactly, otherwise Cancel.
Namespace tienda_Sql
Public Class DialogCusCodePro

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        If TextBox1.Text = Label2.Text Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogCusCodePro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' "hh" is the 12-hour clock, so at 14:05 the code is "0205".
        Label2.Text = Format(Now, "hhmm")

    End Sub
End Class
End Namespace
