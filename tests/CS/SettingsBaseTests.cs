using System.IO;
using DORVOLIO.Winforms;
using Xunit;

public class SettingsBaseTests
{
    [Fact]
    public void AChangedSettingIsSavedAndReadBack()
    {
        SettingsBase.SettingsFilename = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "settings.ini");
        var settings = SettingsBase.InstanceBase;

        settings.CompanyName = "Tienda Uno";
        settings.ConnectionString = "Data Source=127.0.0.1;Initial Catalog=jalvitia";
        settings.PageWidth = 80.5f;

        Assert.True(File.Exists(SettingsBase.SettingsFilename));
        var loaded = SettingsBase.GetSettings();
        Assert.NotSame(settings, loaded);
        Assert.Equal("Tienda Uno", loaded.CompanyName);
        Assert.Equal("Data Source=127.0.0.1;Initial Catalog=jalvitia", loaded.ConnectionString);
        Assert.Equal(80.5f, loaded.PageWidth);
    }
}
