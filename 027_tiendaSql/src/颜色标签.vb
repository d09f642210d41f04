' A small dialog whose two buttons each close it and report OK or Cancel to the caller through
' DialogResult.
Imports System.Windows.Forms

Namespace tienda_Sql
Public Class 颜色标签
    Private orderid As String

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
End Namespace
