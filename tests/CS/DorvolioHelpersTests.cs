using System;
using System.IO;
using System.Net;
using System.Text;
using System.Threading.Tasks;
using System.Windows.Forms;
using DORVOLIO;
using Xunit;

public class DorvolioHelpersTests
{
    [Fact]
    public void PickingAMonthSetsTheDateRangeToThatWholeMonth()
    {
        var months = new ComboBox();
        months.月份列表();
        var from = new DateTimePicker { Value = new DateTime(DateTime.Now.Year, 6, 15) };
        var to = new DateTimePicker { Value = new DateTime(DateTime.Now.Year, 6, 15) };

        months.SelectedIndex = 1; // February
        months.ComboBox选择(from, to);

        Assert.Equal(new DateTime(DateTime.Now.Year, 2, 1), from.Value);
        Assert.Equal(new DateTime(DateTime.Now.Year, 3, 1).AddSeconds(-1), to.Value);

    }

    [Fact]
    public async Task DownloadWritesTheFileAndReportsItsEnd()
    {
        var listener = new HttpListener();
        var port = new Random().Next(20000, 40000);
        listener.Prefixes.Add($"http://127.0.0.1:{port}/");
        listener.Start();
        var body = Encoding.ASCII.GetBytes(new string('x', 5000));
        _ = Task.Run(async () =>
        {
            var context = await listener.GetContextAsync();
            context.Response.ContentLength64 = body.Length;
            context.Response.OutputStream.Write(body, 0, body.Length);
            context.Response.Close();
        });
        var file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".exe");
        DownFileEventArgs last = null;
        var down = new DownFileExtensions { OnStatus = e => { last = e; return Task.CompletedTask; } };

        await down.DownFileAsync($"http://127.0.0.1:{port}/Patch/TVQS15.exe", file);
        listener.Stop();

        Assert.Equal(5000, new FileInfo(file).Length);
        Assert.True(last.Finish);
        Assert.Equal(5000, last.TotalDownloadedByte);
    }

    [Fact]
    public void LocatingAFileAndFlashingAWindowDoNotFailWithoutWindows()
    {
        var file = Path.GetTempFileName();
        Assert.Equal(file, file.Locatefile());
        using (var form = new Form())
            Assert.False(DORVOLIO.win.Util.BlinkWindow.FlashWindowEx(form.Handle, DORVOLIO.win.Util.BlinkWindow.flashType.FLASHW_TRAY));
    }

    [Fact]
    public void ScreenCaptureIsSavedUnderTodaysFolder()
    {
        var image = new DORVOLIO.win.Util.CaptureScreen().录屏("Ana");
        Assert.NotNull(image);
        Assert.StartsWith(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"), "Ana_Capture_"), image);
        Assert.True(File.Exists(image));
        File.Delete(image);
    }
}
