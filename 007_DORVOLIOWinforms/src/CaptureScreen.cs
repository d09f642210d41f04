using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;

namespace DORVOLIO.Winforms;

public class CaptureScreen
{
    /// <summary>
    /// 截图
    /// </summary>
    public string 录屏(string UserName = "Guest")
    {
        try
        {
            // Colons are not allowed in Windows file names, so # separates the time parts.
            var UploadPath = Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"), $"{UserName}_Capture_{DateTime.Now:_yyyy-MM-dd_HH#mm#ss}.jpg");
            // Only the first entry of Screen.AllScreens is captured.
            var rect = Screen.AllScreens[0].Bounds;
            var img = new Bitmap(rect.Width, rect.Height, PixelFormat.Format32bppArgb);
            var g = Graphics.FromImage(img);
            g.CopyFromScreen(rect.Left, rect.Top, 0, 0, rect.Size);
            g.Dispose();
            if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"))))
                Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));

            img.Save(UploadPath, ImageFormat.Jpeg);
            img.Dispose();
            return UploadPath;
        }
        catch
        {
            // Returns null on any failure; otherwise returns the relative path.
            return null;
        }
    }
}
