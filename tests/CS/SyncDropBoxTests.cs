using System.Collections.Generic;
using System.IO;
using DORVOLIO.Models;
using DORVOLIO.Services;
using Xunit;

public class SyncDropBoxTests
{
    [Fact]
    public void StartSyncDropBoxMirrorsTheCacheFolderAndReportsProgress()
    {
        var root = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
        var local = Path.Combine(root, "cache");
        SyncDropBox.RemoteRoot = Path.Combine(root, "cloud");
        Directory.CreateDirectory(Path.Combine(local, "s1", "Product"));
        File.WriteAllText(Path.Combine(local, "s1", "Product", "A01.jpg"), "jpg");
        File.WriteAllText(Path.Combine(local, "s1", "Home.txt"), "home");
        var notices = new List<SyncObject>();
        var sync = new SyncDropBox(false, false, false, false, 1, false);
        sync.SyncEventLog += info => notices.Add(new SyncObject { 已处理 = info.已处理, 总文件 = info.总文件, 已完成 = info.已完成 });

        sync.StartSyncDropBox(local, "s1", "", "/APP", true);

        Assert.Equal("jpg", File.ReadAllText(Path.Combine(root, "cloud", "APP", "s1", "Product", "A01.jpg")));
        Assert.Equal("home", File.ReadAllText(Path.Combine(root, "cloud", "APP", "s1", "Home.txt")));
        Assert.Equal(3, notices.Count);
        Assert.True(notices[2].已完成);
        Assert.Equal(2, notices[2].已处理);
        Assert.Equal(2, notices[2].总文件);
    }
}
