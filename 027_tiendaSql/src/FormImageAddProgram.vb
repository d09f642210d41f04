' Lets the user find a product photo by the text typed in the search box, or capture a new one
' with the camera control UcCam1. Load picks the photo folder and gives it to the camera before
' starting it. If the typed text matches an existing photo, that image is shown. Otherwise the
' text becomes the camera's FileName and live capture restarts. The capture menu asks for a name,
' filled in with the search text, and passes it to the camera's Save.
Option Strict Off
Option Explicit On
Imports Microsoft.Extensions.Logging

Imports Microsoft.Extensions.Configuration
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO
Imports DORVOLIO.sync
Imports DORVOLIO.API
Imports DORVOLIO.Services

Namespace tienda_Sql
Public Class FormImageAddProgram
    Protected _公共 As GlobalValue = App.serviceProvider().GetRequiredService(Of GlobalValue)
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormProduct) = App.serviceProvider.GetRequiredService(Of Microsoft.Extensions.Logging.ILogger(Of FormProduct))

    Private Sub 打开摄像头ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开摄像头ToolStripMenuItem.Click
        Try
            Call UcCam1.Start()
        Catch ex As Exception
            MsgBox($"遇到错误 : {ex.Message }")
        End Try
    End Sub

    Private Sub 截图ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 截图ToolStripMenuItem.Click
        Try
            ' The default folder is under the app path. A non-empty ProductsPicPath setting
            ' replaces it. Load uses the same rule, so change both together.
            Dim DestinationPath = $"{AppPath }\Bakup\Photo"
            '判断默认图片目录
            If My.Settings.ProductsPicPath.Length > 0 Then
                DestinationPath = My.Settings.ProductsPicPath
            End If


            ' The prompt shows the folder, but only the entered text is passed to Save. Pressing
            ' Cancel returns an empty string.
            Dim path = InputBox($"扫描条码后自动保存到 {DestinationPath}", "扫描条码", TextBoxFind.Text)

            UcCam1.Save(path)
        Catch ex As Exception
            MsgBox($"遇到错误 : {ex.Message }")
        End Try
    End Sub

    Private Sub 查询图片F3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询图片F3ToolStripMenuItem.Click
        TextBoxFind.SelectAll()
        TextBoxFind.Focus()
    End Sub

    Private Sub FormImageAddProgram_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim DestinationPath = $"{AppPath }\Bakup\Photo"
        '判断默认图片目录
        If My.Settings.ProductsPicPath.Length > 0 Then
            DestinationPath = My.Settings.ProductsPicPath
        End If

        ' The folder is set before Start so the control knows where to save.
        UcCam1.FilePath = DestinationPath

        Call UcCam1.Start()

    End Sub

    Private Sub TextBoxFind_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFind.TextChanged
        If Not String.IsNullOrEmpty(TextBoxFind.Text) Then
            ' IsExistPhoto returns a file path. An empty string means no photo was found.
            Dim tmp = IsExistPhoto(TextBoxFind.Text, Nothing, "")
            If tmp.Length > 0 Then
                UcCam1.SetImage(Tools.FileToImage(tmp))
            Else
                ' When no photo is found, the text is kept as the capture file name and the live
                ' camera view comes back in place of a still image.
                UcCam1.FileName = TextBoxFind.Text
                Call UcCam1.Start()
            End If
        Else
            ' Clearing the search box also goes back to the live camera view.
            Call UcCam1.Start()
        End If
    End Sub
End Class
End Namespace
