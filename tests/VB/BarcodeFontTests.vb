Imports System.IO
Imports System.Reflection

''' <summary>
''' The barcode font installer (013): "*安装条码字体" starts SetupFonts.msi from the program's folder (the stand-in of
''' stubs/SetupFonts), which installs the fonts of its Fonts folder (the two barcode families) for the user. The form is not shown: its Load runs
''' the font check, whose repair ends in a modal box and a restart.
''' </summary>
Public Class BarcodeFontTests
    <Fact>
    Public Sub InstallLabelRunsTheInstallerThatPutsTheFontsInTheUsersFontFolder()
        Dim root As String = Path.Combine(Path.GetTempPath(), "barcodefont-vb-" & Process.GetCurrentProcess().Id)
        Dim app As String = Path.Combine(root, "app")
        Dim home As String = Environment.GetEnvironmentVariable("HOME")
        Directory.CreateDirectory(Path.Combine(app, "Fonts"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SetupFonts.msi"), Path.Combine(app, "SetupFonts.msi"))
        ' The fonts shipped beside the program.
        For Each font In {"C39HrP24DmTt.TTF", "code128.ttf"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fonts", font), Path.Combine(app, "Fonts", font))
        Next
        Try
            Environment.SetEnvironmentVariable("HOME", root)
            Using f As New barcodeFont.Form1()
                f.AppPath = app
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Label55, {EventArgs.Empty})
            End Using
            ' The installer is not waited for by the program.
            Dim installed As String = Path.Combine(root, ".fonts", "code128.ttf")
            For tries As Integer = 1 To 100
                If File.Exists(installed) AndAlso New FileInfo(installed).Length = 5 Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal(File.ReadAllBytes(Path.Combine(app, "Fonts", "code128.ttf")), File.ReadAllBytes(installed))
            ' The families that the program's check looks for are then the user's (fontconfig, as the check reads them).
            Dim list As New ProcessStartInfo("fc-list", ": family") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            list.EnvironmentVariables("HOME") = root
            Dim families As String
            Using fc = Process.Start(list)
                families = fc.StandardOutput.ReadToEnd()
                fc.WaitForExit()
            End Using
            Assert.Contains("C39HrP24DmTt", families)
            Assert.Contains("Code 128", families)
        Finally
            Environment.SetEnvironmentVariable("HOME", home)
            Directory.Delete(root, True)
        End Try
    End Sub
End Class
