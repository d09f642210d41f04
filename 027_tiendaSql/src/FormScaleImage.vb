Imports System.IO

Namespace tienda_Sql
''' <summary>
''' Shrinks the product pictures of a folder in one go (FormSyncApp, FormProductPhotoImp): every
''' .jpg/.png wider or taller than the size given is scaled down, keeping its shape, into the
''' folder's "small" subfolder.
''' </summary>
Public Class FormScaleImage
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxDir As New TextBox With {.Width = 300}
    Friend WithEvents NumericUpDownSize As New NumericUpDown With {.Minimum = 16, .Maximum = 4000, .Value = 400}
    Friend WithEvents ButtonStart As New Button With {.Text = "缩小", .AutoSize = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True}

    Public Sub New()
        Text = "批量缩小图片"
        ClientSize = New Size(440, 110)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        t.Controls.Add(New Label With {.Text = "目录", .AutoSize = True}) : t.Controls.Add(TextBoxDir)
        t.Controls.Add(New Label With {.Text = "px", .AutoSize = True}) : t.Controls.Add(NumericUpDownSize)
        t.Controls.Add(ButtonStart) : t.Controls.Add(LabelMsg)
        Controls.Add(t)
    End Sub

    ''' <summary>Scales the folder's pictures; returns how many were written.</summary>
    Public Function 缩小(dir As String, size As Integer) As Integer
        Dim outDir = Path.Combine(dir, "small")
        Directory.CreateDirectory(outDir)
        Dim n = 0
        For Each file In Directory.GetFiles(dir).Where(Function(f) {".jpg", ".jpeg", ".png"}.Contains(Path.GetExtension(f).ToLowerInvariant()))
            Using img = Image.FromFile(file)
                Dim k = Math.Min(1.0, size / Math.Max(img.Width, img.Height))
                Using bmp As New Bitmap(img, Math.Max(1, CInt(img.Width * k)), Math.Max(1, CInt(img.Height * k)))
                    bmp.Save(Path.Combine(outDir, Path.GetFileName(file)), If(Path.GetExtension(file).ToLowerInvariant() = ".png", Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg))
                End Using
            End Using
            n += 1
        Next
        Return n
    End Function

    Private Sub ButtonStart_Click(sender As Object, e As EventArgs) Handles ButtonStart.Click
        Try
            LabelMsg.Text = 缩小(TextBoxDir.Text, CInt(NumericUpDownSize.Value)) & " OK"
        Catch ex As Exception
            LabelMsg.Text = ex.Message
        End Try
    End Sub
End Class
End Namespace
