Imports System.IO

Public Class BrarovikTests
    ' The settings-reset tool on a data folder of the test's own: Load finds the program's settings folder, and
    ' 删除设置 (its box answered Yes) puts it aside.
    <Fact>
    Public Sub LoadFindsTheSettingsFolderAndDeletePutsItAside()
        Dim before = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        Dim data = Path.Combine(Path.GetTempPath(), "brarovik-" & Guid.NewGuid().ToString("N"))
        Dim settings = Path.Combine(data, "RennonoInformatica")
        Directory.CreateDirectory(Path.Combine(settings, "tienda_Sql.exe_Url_x", "1.0.0.0"))
        File.WriteAllText(Path.Combine(settings, "tienda_Sql.exe_Url_x", "1.0.0.0", "user.config"), "<configuration />")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", data)
        ' The question on the settings is answered Yes, any other (starting the program) No.
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToArray()
                    Dim text = Convert.ToString(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(box))
                    box.DialogResult = If(text.Contains("设置吗"), DialogResult.Yes, DialogResult.No)
                Next
            End Sub
        answer.Start()
        Try
            Using f As New brarovik.Form1()
                f.Show()
                Assert.Equal(settings, f.LinkLabel1.Text)
                Assert.True(f.Button2.Enabled)
                Assert.Equal("删除设置", f.Button1.Text)
                f.Button1.PerformClick()
                Assert.False(Directory.Exists(settings))
                Assert.Single(Directory.GetDirectories(data, "RennonoInformatica  FixBak_*"))
                f.TimerClose.Enabled = False
            End Using
        Finally
            answer.Dispose()
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", before)
            Directory.Delete(data, True)
        End Try
    End Sub
End Class
