using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;


/// <summary>
/// 屏幕截图
/// </summary>
namespace DORVOLIO.win.Util
{
    public class CaptureScreen
    {
        /// <summary>
        /// Returns the relative path of the saved JPEG, or null on any failure. Only the first
        /// screen is captured.
        /// </summary>
        public string 录屏(string UserName="Guest")
        {
            try
            {
                // The HH format is 24-hour, so captures taken at the same morning and evening time
                // get different file names.
                string images = Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"), $"{UserName}_Capture_{DateTime.Now:_yyyy-MM-dd_HH#mm#ss}.jpg");
                //获取屏幕模型
                Rectangle tScreenRect = Screen.AllScreens[0].Bounds;

                //按指定大小建立位图，其尺寸一般为屏幕尺寸
                Bitmap tSrcBitmap = new Bitmap(tScreenRect.Width, tScreenRect.Height, PixelFormat.Format32bppArgb);

                //用此位图建立画布
                Graphics tMemoryGrahics = Graphics.FromImage(tSrcBitmap);

                //将屏幕图像拷贝到内存位图里 进行后续的截图操作
                tMemoryGrahics.CopyFromScreen(tScreenRect.Left, tScreenRect.Top, 0, 0, tScreenRect.Size);
                tMemoryGrahics.Dispose();
                //以下代码保存整个图象
                if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")))) Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));
                tSrcBitmap.Save(images, System.Drawing.Imaging.ImageFormat.Jpeg);
                tSrcBitmap.Dispose();
                return images;
            }
            catch
            {
                return null;
            }
        }
    }

}
