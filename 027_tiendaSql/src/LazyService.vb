Imports DORVOLIO.Services
Imports DORVOLIO.Services.Interfaces

Namespace tienda_Sql
    ''' <summary>
    ''' Gets the QR code service and GlobalValue through its constructor. It uses them to show a QR
    ''' code or a product photo in a window.
    ''' </summary>
    Friend Class LazyService
        Protected _qrCode As IQRCodeService
        Protected _公共 As GlobalValue

        Public Sub New(qrCode As IQRCodeService, 公共 As GlobalValue)
            _公共 = 公共
            _qrCode = qrCode
        End Sub

        Friend Sub 显示二维码(qrcode As String, Optional title As String = Nothing)
            ' Wraps the text with the minute as a 3-digit prefix and the hour as a 3-digit suffix.
            ' At 14:05, "ABC" becomes "005ABC014", and that wrapped string is both encoded and
            ' copied to the clipboard.
            qrcode = Now.Minute.ToString.PadLeft(3, "0"c) & qrcode & Now.Hour.ToString.PadLeft(3, "0"c)
            ' Reuses the My.Forms default instance, so repeated calls refresh one window.
            My.Forms.FormQRcode.Show()
            My.Forms.FormQRcode.Text = title
            My.Forms.FormQRcode.lbTitle.Text = title
            My.Forms.FormQRcode.picQRcode.Image = _qrCode.GetQRCode(qrcode, 10)
            My.Forms.FormQRcode.Activate()
            My.Computer.Clipboard.SetText(qrcode)
        End Sub

        Friend Sub 显示商品图片(barCode As String, userCode As String, Optional title As String = Nothing)
            Dim photoPath As String = ModuleMain.IsExistPhoto(userCode, barCode, "")
            ' An empty path from IsExistPhoto means no photo and leads to the "无图片" box. Otherwise
            ' a new FormPhotos window opens on each call.
            If photoPath.Length > 0 Then
                Dim frm As New FormPhotos()
                frm.Show()
                frm.Text = title
                frm.lbTitle.Text = String.Format("[{0}] {1}", barCode, title)
                frm.picQRcode.Image = _公共.GetImageFromCacheLocalFile(photoPath)
                frm.Activate()
            Else
                MsgBox("无图片", MsgBoxStyle.OkOnly)
            End If
        End Sub
    End Class
End Namespace
