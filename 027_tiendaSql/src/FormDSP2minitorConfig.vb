' Lets the user load a picture into PictureBox1, pick fonts and colours for two labels, set a
' split value, check an authorization code and open the monitor form. The split value and the last
' picture folder are written to My.Settings so they persist. Clicking the test item saves the
' split before it shows the monitor form and starts its timer.
Imports System.IO

Namespace tienda_Sql
Public Class FormDSP2minitorConfig

    '打开滚动图片
    Private Sub 打开图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开图片ToolStripMenuItem.Click
        Try
            Dim opFile As New OpenFileDialog
            opFile.Filter = "图像文件|*.bmp;*.jpg;*.gif;*.png|所有文件|*.*"
            If (opFile.ShowDialog() = DialogResult.OK) Then
                ' A dialog that returns OK can still have an empty file name, and that case is
                ' skipped.
                If (opFile.FileName.Length > 0) Then
                    '为什么用这种方式？有效解决文件名中英文问题
                    Dim fileStr As FileStream = New FileStream(opFile.FileName, FileMode.Open, FileAccess.Read)
                    Try
                        Dim ms As New MemoryStream()
                        fileStr.CopyTo(ms)
                        ' CopyTo leaves the memory stream at its end, so it is rewound to let
                        ' Image.FromStream read from the first byte.
                        ms.Position = 0
                        ' The image is decoded from the in-memory copy, so the file stream can be
                        ' closed below without affecting the picture.
                        PictureBox1.Image = Image.FromStream(ms)
                    Catch ex As Exception
                        ' The file is closed before rethrowing so the outer handler can show the
                        ' format message.
                        fileStr.Close()
                        Throw
                    End Try

                    fileStr.Flush()
                    fileStr.Close()
                    fileStr.Dispose()

                    ' Only the folder is stored, not the file name.
                    My.Settings.DSP2minitorConfigPicDir = Path.GetDirectoryName(opFile.FileName)
                    My.Settings.Save()
                End If
            End If
            opFile.Dispose()
        Catch ex As Exception
            ' Any language setting other than "es-ES" gets the Chinese message.
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If

        End Try
    End Sub

    Private Sub 测试ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 测试ToolStripMenuItem.Click
        ' The split is saved before the monitor form is shown, activated and its timer started, in
        ' that order.
        My.Settings.DSP2minitorConfigSplit = NumericUpDown1.Value
        My.Settings.Save()
        FormDSP2monitor.Show()
        FormDSP2monitor.Activate()
        FormDSP2monitor.startTimer()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' The folder text is passed to the shell, and an empty or bad path is reported by its
            ' exception message.
            Process.Start(TextBoxFxDir.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' ShowColor must be on for the dialog to return a colour. The dialog starts from the
        ' label's current font and colour, so Cancel leaves the label unchanged.
        FontDialog1.ShowColor = True
        FontDialog1.Font = Label1.Font
        FontDialog1.Color = Label1.ForeColor
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            Label1.Font = FontDialog1.Font
            Label1.ForeColor = FontDialog1.Color
        End If
        FontDialog1.Dispose()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ColorDialog1.Color = Label1.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            Label1.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        FontDialog1.ShowColor = True
        FontDialog1.Font = Label2.Font
        FontDialog1.Color = Label2.ForeColor
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            Label2.Font = FontDialog1.Font
            Label2.ForeColor = FontDialog1.Color
        End If
        FontDialog1.Dispose()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ColorDialog1.Color = Label2.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            Label2.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub FormDSP2minitorConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono lays the 授权码 box out as wide as its text, 1 px while empty (what was typed was not seen, and Home or End
        ' in it hung the program): its text box keeps the designer's width.
        tbAutCode.TextBox.MinimumSize = New Size(100, 0)
        ' Restores the split last saved by the test handler.
        NumericUpDown1.Value = My.Settings.DSP2minitorConfigSplit
        ' An empty code is checked, and the label shows the result's 功能 text.
        Labelver.Text = 付费接口.checkVer("", "AutCode").功能
    End Sub

    Private Sub 授权码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 授权码ToolStripMenuItem.Click
        ' The typed code replaces the empty one used at load.
        Labelver.Text = 付费接口.checkVer(tbAutCode.Text, "AutCode").功能
    End Sub

    Private Sub Labelver_Click(sender As Object, e As EventArgs) Handles Labelver.Click
        Labelver.Text = 付费接口.checkVer("", "AutCode").功能
    End Sub
End Class
End Namespace
