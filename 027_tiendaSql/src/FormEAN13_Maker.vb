Imports System.IO

Namespace tienda_Sql
''' <summary>
''' Makes the EAN-13 barcode picture of a code for the label reports (FormPurchase): setting
''' TextBox1 to 12 or 13 digits saves BarcodeEAN13\code.jpg in the program's folder, which the
''' labels link to.
''' </summary>
Public Class FormEAN13_Maker
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents PictureBox1 As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}

    Public Sub New()
        Text = "EAN-13"
        Size = New Size(320, 200)
        Controls.Add(PictureBox1)
        Controls.Add(TextBox1)
    End Sub

    ''' <summary>The picture's path for a code.</summary>
    Friend Shared Function 图片路径(code As String) As String
        Return Path.Combine(Application.StartupPath, "BarcodeEAN13", code & ".jpg")
    End Function

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim code = TextBox1.Text.Trim()
        If Not (code.Length = 12 OrElse code.Length = 13) OrElse Not code.All(AddressOf Char.IsDigit) Then Return
        Try
            Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.EAN_13, .Options = New ZXing.Common.EncodingOptions With {.Width = 300, .Height = 120}}
            Dim bmp = writer.Write(code)
            Directory.CreateDirectory(Path.GetDirectoryName(图片路径(code)))
            bmp.Save(图片路径(code), Imaging.ImageFormat.Jpeg)
            PictureBox1.Image = bmp
        Catch ex As Exception
            Text = "EAN-13 " & ex.Message
        End Try
    End Sub
End Class
End Namespace
