' Shows LastCode both as a QR image and as text. Callers must set LastCode before the form loads,
' because Load renders it once. Clicking either label copies it to the clipboard.
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormGUID

    Public LastCode As String = ""
    Private _qrCode As DORVOLIO.Services.Interfaces.IQRCodeService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Interfaces.IQRCodeService)
    Private MyIP As String


    Private Sub FormGUID_Load(sender As Object, e As EventArgs) Handles Me.Load
        makeQRcode()
    End Sub

    Private Sub makeQRcode()
        Try
            ' Any failure in QR generation is shown in a message box, and the labels keep their
            ' previous content.
            Label1.Image = _qrCode.GetQRCode(LastCode, 10)
            Label2.Text = LastCode
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        My.Computer.Clipboard.SetText(Label2.Text)
        MsgBox("数值已经复制到剪贴板")
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        My.Computer.Clipboard.SetImage(Label1.Image)
        MsgBox("二维码已经复制到剪贴板")
    End Sub
End Class
End Namespace
