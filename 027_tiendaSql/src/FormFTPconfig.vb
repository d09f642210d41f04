Namespace tienda_Sql
''' <summary>The FTP and web addresses the picture and order exchange use (FormSyncApp, FormProductPhotoImp): DianHuoFTP, DianHuoFTP2 and URL_upload_to_web_HttpPath; 保存 saves them.</summary>
Public Class FormFTPconfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxFTP As New TextBox With {.Width = 320}
    Friend WithEvents TextBoxFTP2 As New TextBox With {.Width = 320}
    Friend WithEvents TextBoxHttp As New TextBox With {.Width = 320}
    Friend WithEvents ButtonSave As New Button With {.Text = "保存", .AutoSize = True}

    Public Sub New()
        Text = "FTP"
        ClientSize = New Size(460, 130)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        For Each r In {("FTP", TextBoxFTP), ("FTP 2", TextBoxFTP2), ("HTTP", TextBoxHttp)}
            t.Controls.Add(New Label With {.Text = r.Item1, .AutoSize = True}) : t.Controls.Add(r.Item2)
        Next
        t.Controls.Add(ButtonSave)
        Controls.Add(t)
        TextBoxFTP.Text = My.Settings.DianHuoFTP
        TextBoxFTP2.Text = My.Settings.DianHuoFTP2
        TextBoxHttp.Text = My.Settings.URL_upload_to_web_HttpPath
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        My.Settings.DianHuoFTP = TextBoxFTP.Text
        My.Settings.DianHuoFTP2 = TextBoxFTP2.Text
        My.Settings.URL_upload_to_web_HttpPath = TextBoxHttp.Text
        My.Settings.Save()
        Close()
    End Sub
End Class
End Namespace
