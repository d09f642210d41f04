Public Class BrarovikTests
    ' The settings-reset tool: without the settings folder its Load stays short and keeps the upgrade off.
    <Fact>
    Public Sub LoadWithoutSettingsFolderKeepsUpgradeOff()
        Using f As New brarovik.Form1()
            f.Show()
            Assert.Equal(172, f.Height)
            Assert.False(f.Button2.Enabled)
        End Using
    End Sub
End Class
