Imports System.IO

Namespace tienda_Sql
Partial Module ModuleMain
    ''' <summary>
    ''' Before an import or a sync, with ScaleImageEnable on, shrinks the product pictures of the
    ''' picture folder (ProductsPicPath, else Bakup\Photo) that are larger than ScaleImageW ×
    ''' ScaleImageH, keeping their shape: over the file with ScaleImageOverwrite, else into the
    ''' folder's "small" subfolder (as FormScaleImage does).
    ''' </summary>
    Friend Sub ScaleImageBatch()
        If Not My.Settings.ScaleImageEnable Then Exit Sub
        Dim carpeta = If(My.Settings.ProductsPicPath.Length > 0, My.Settings.ProductsPicPath, AppPath & "\Bakup\Photo")
        If Not Directory.Exists(carpeta) Then Exit Sub
        Dim w = CInt(My.Settings.ScaleImageW), h = CInt(My.Settings.ScaleImageH)
        If w <= 0 OrElse h <= 0 Then Exit Sub
        Dim destino = If(My.Settings.ScaleImageOverwrite, carpeta, Path.Combine(carpeta, "small"))
        Directory.CreateDirectory(destino)
        For Each archivo In Directory.GetFiles(carpeta).Where(Function(f) {".jpg", ".jpeg", ".png"}.Contains(Path.GetExtension(f).ToLowerInvariant()))
            Try
                Dim bmp As Bitmap = Nothing
                Using img = Image.FromStream(New MemoryStream(File.ReadAllBytes(archivo)))
                    If img.Width <= w AndAlso img.Height <= h Then Continue For
                    Dim k = Math.Min(w / img.Width, h / img.Height)
                    bmp = New Bitmap(img, Math.Max(1, CInt(img.Width * k)), Math.Max(1, CInt(img.Height * k)))
                End Using
                Using bmp
                    bmp.Save(Path.Combine(destino, Path.GetFileName(archivo)), If(Path.GetExtension(archivo).ToLowerInvariant() = ".png", Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg))
                End Using
            Catch ex As Exception
                Log("ScaleImageBatch " & archivo & " " & ex.Message)
            End Try
        Next
    End Sub
    Private 参考号序号 As Integer
    ''' <summary>
    ''' A new reference, unique in this program: the prefix ("C" an imported order, "S" a sale, ""
    ''' an import batch), the time to the millisecond and a running number.
    ''' </summary>
    Friend Function 新参考号(前缀 As String) As String
        Return 前缀 & Now.ToString("yyyyMMddHHmmssfff") & (Threading.Interlocked.Increment(参考号序号) Mod 1000).ToString("000")
    End Function

    ''' <summary>An import screen's result, shown to the user.</summary>
    Friend Sub ShowMessage(消息 As String)
        MsgBox(消息, MsgBoxStyle.Information, msg_1)
    End Sub
End Module
End Namespace
