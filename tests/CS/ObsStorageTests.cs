using System;
using System.IO;
using System.Linq;
using DORVOLIO.Service;
using Xunit;

// The object-storage service (HuaweiObsPureServices) uploads photos, lists a folder, looks an object up for its URL
// and deletes it; here it runs on the OBS stand-in, which keeps the bucket in a local folder.
public class ObsStorageTests
{
    [Fact]
    public void UploadedPhotoListsResolvesToItsUrlAndDeletes()
    {
        var root = Path.Combine(Path.GetTempPath(), "obs_" + Path.GetRandomFileName());
        var photo = Path.Combine(root, "in", "p1.jpg");
        Directory.CreateDirectory(Path.GetDirectoryName(photo));
        File.WriteAllBytes(photo, new byte[] { 1, 2, 3, 4, 5 });
        Environment.SetEnvironmentVariable("OBS_LOCAL_ROOT", Path.Combine(root, "store"));
        try
        {
            var obs = new HuaweiObsPureServices { debug = false };
            Assert.True(obs.Init("ak", "sk", "app", "tool").Success);

            var put = obs.PutObject(photo);
            Assert.True(put.Success, put.message);
            Assert.Equal("tool/p1.jpg", put.Tag);

            var list = obs.ListObjects();
            Assert.True(list.Success);
            var item = Assert.Single(list.datas);
            Assert.Equal("tool/p1.jpg", item.Name);
            Assert.Equal(5, item.Size);
            Assert.Equal(put.ETag, item.ETag);

            var url = obs.GetOrDefault("p1.jpg", "none.jpg", "1", checkObjectMetadata: true);
            Assert.EndsWith("/tool/p1.jpg?" + put.ETag, url);

            Assert.True(obs.DeleteObject(photo).Success);
            Assert.Equal("none.jpg", obs.GetOrDefault("p1.jpg", "none.jpg", "1", checkObjectMetadata: true));
            Assert.Empty(obs.ListObjects().datas);
            Assert.True(File.Exists(photo));
        }
        finally
        {
            Environment.SetEnvironmentVariable("OBS_LOCAL_ROOT", null);
            Directory.Delete(root, true);
        }
    }
}
