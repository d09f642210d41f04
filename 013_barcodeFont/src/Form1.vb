' Checks on load whether the two barcode fonts are installed and repairs them if not. When either
' font family is missing, it deletes both font files from the Fonts folder, runs the bundled
' SetupFonts.msi, and restarts the app if the installer exits with code 0. The label click does
' the same repair on demand but does not wait for the installer. If the installer cannot start, it
' copies the fonts in directly, and if that also fails it opens both folders so the user can copy
' them by hand.
Imports System.Drawing.Text
Public Class Form1
    Public AppPath As String = Application.StartupPath

    ''' <summary>
    ''' Both flags are set only by chkfonts and are never reset; a restart starts from a fresh form
    ''' with both false.
    ''' </summary>
    Dim code39 As Boolean = False
    Dim code128 As Boolean = False

    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click
        Try
            ' The fonts folder path is built by replacing "system32" in the system folder path, so
            ' "C:\Windows\system32" becomes "C:\Windows\Fonts". Each delete has its own Try, so if
            ' the first fails the second still runs, and any error is ignored.
            My.Computer.FileSystem.DeleteFile((Environment.GetFolderPath(Environment.SpecialFolder.System)).Replace("system32", "Fonts") + "\C39HrP24DmTt.TTF")
        Catch ex As Exception
        End Try
        Try
            My.Computer.FileSystem.DeleteFile((Environment.GetFolderPath(Environment.SpecialFolder.System)).Replace("system32", "Fonts") + "\code128.ttf")
        Catch ex As Exception
        End Try
        Try
            ' Starting the installer returns at once; the direct copy below runs only when the
            ' start itself throws.
            Process.Start(AppPath & "\SetupFonts.msi")
        Catch ex As Exception

            Try
                My.Computer.FileSystem.CopyFile(AppPath + "\Fonts\C39HrP24DmTt.TTF", Environment.GetFolderPath(Environment.SpecialFolder.System).Replace("system32", "Fonts") + "\C39HrP24DmTt.TTF")
                My.Computer.FileSystem.CopyFile(AppPath + "\Fonts\code128.ttf", Environment.GetFolderPath(Environment.SpecialFolder.System).Replace("system32", "Fonts") + "\code128.ttf")
                ' After the copy, restarting repeats the load-time font check in a new process.
                Application.Restart()
            Catch exml As Exception
                ' The message shows the error and says the Fonts folder will open so the fonts can
                ' be copied by hand.
                MsgBox("错误：" + vbCrLf + exml.Message + vbCrLf + "系统将打开字体文件夹，手工复制安装字体。")
                Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.System).Replace("system32", "Fonts"))
                Process.Start(AppPath + "\Fonts\")
            End Try
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Restart()
    End Sub
    Private Sub chkfonts()
        Dim ifc As New InstalledFontCollection
        For Each ff As FontFamily In ifc.Families
            ' The match uses the exact family name, not the file name, so code128.ttf must report
            ' "Code 128".
            If ff.Name = "C39HrP24DmTt" Then
                code39 = True
            ElseIf ff.Name = "Code 128" Then
                code128 = True
            End If
            Console.WriteLine(ff.Name)
        Next
        ' Repair runs when either flag is still false, for example when only C39HrP24DmTt was
        ' found.
        If Not (code128 And code39) Then
            MsgBox("需要安装或修复条码字体,修复后请重启本程序再次检测。")
            Try
                My.Computer.FileSystem.DeleteFile((Environment.GetFolderPath(Environment.SpecialFolder.System)).Replace("system32", "Fonts") + "\C39HrP24DmTt.TTF")
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteFile((Environment.GetFolderPath(Environment.SpecialFolder.System)).Replace("system32", "Fonts") + "\code128.ttf")
            Catch ex As Exception
            End Try
            Dim fontpath As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
            Dim psi As New ProcessStartInfo
            psi.FileName = AppPath & "\SetupFonts.msi"
            Dim p As System.Diagnostics.Process
            p = System.Diagnostics.Process.Start(psi)
            p.WaitForInputIdle()
            ' The restart waits for the installer to exit and runs only if it succeeded, so the next check sees its result.
            p.WaitForExit()
            If p.ExitCode = 0 Then
                Application.Restart()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The font check runs before the form is first shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        chkfonts()
    End Sub
End Class
