' A dialog whose OK and Cancel buttons each set the matching DialogResult before closing, so the
' caller of ShowDialog can tell which button was pressed.
Namespace tienda_Sql
Public Class CustomerDetailsHomePageDialog

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The load handler does no setup.
    ''' </summary>
    Private Sub CustomerDetailsHomePageDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
