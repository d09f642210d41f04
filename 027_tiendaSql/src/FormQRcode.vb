Namespace tienda_Sql
''' <summary>Shows a QR code with its title (LazyService).</summary>
Public Class FormQRcode
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbTitle As New Label With {.Dock = DockStyle.Top, .TextAlign = ContentAlignment.MiddleCenter, .Height = 30}
    Friend WithEvents picQRcode As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}

    Public Sub New()
        Size = New Size(400, 440)
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(picQRcode)
        Controls.Add(lbTitle)
    End Sub
End Class
End Namespace
