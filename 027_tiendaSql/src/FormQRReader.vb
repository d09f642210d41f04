Namespace tienda_Sql
''' <summary>
''' Reads a QR code or barcode for the product editor (FormProductEditor20 listens for
''' "MessengerUcCamQrCode"): no camera is driven here, so the code is read from a picture file
''' (a photo or screenshot of it) and sent with that token.
''' </summary>
Public Class FormQRReader
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonOpen As New Button With {.Text = "图片…", .Dock = DockStyle.Top}
    Friend WithEvents PictureBox1 As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}
    Friend WithEvents LabelCode As New Label With {.Dock = DockStyle.Bottom, .Height = 24}

    Public Sub New()
        Text = "QR"
        Size = New Size(360, 360)
        Controls.Add(PictureBox1)
        Controls.Add(ButtonOpen)
        Controls.Add(LabelCode)
    End Sub

    ''' <summary>Decodes the picture and sends the text it holds; returns it ("" when none is found).</summary>
    Public Function 读取(file As String) As String
        Dim bmp As New Bitmap(file)
        PictureBox1.Image = bmp
        Dim result = New ZXing.BarcodeReader().Decode(bmp)
        LabelCode.Text = If(result?.Text, "-")
        If result Is Nothing Then Return ""
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Send(result.Text, "MessengerUcCamQrCode")
        Return result.Text
    End Function

    Private Sub ButtonOpen_Click(sender As Object, e As EventArgs) Handles ButtonOpen.Click
        Using d As New OpenFileDialog With {.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif"}
            If d.ShowDialog(Me) = DialogResult.OK Then 读取(d.FileName)
        End Using
    End Sub
End Class
End Namespace
