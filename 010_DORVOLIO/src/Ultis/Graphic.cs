using System;
using System.Drawing;
using System.Windows.Forms;
using DORVOLIO.win.Util.Utils;
using System.IO;

namespace DORVOLIO.Ultis
{
    public class Graphic
    {
        /// <summary>
        /// 拷屏
        /// </summary>
        /// <param name="tag"></param>
        /// <returns></returns>
        public static FileInfo CopyScreen(string tag = null)
        {
            // Captures only the first entry of Screen.AllScreens. Other monitors are left out.
            try
            {

                // The HH format is 24-hour, so 09:05:09 and 21:05:09 on the same day give
                // "09#05#09" and "21#05#09". A null tag makes the name start with
                // "_Capture".
                string images = Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"), $"{tag}_Capture_{DateTime.Now:_yyyy-MM-dd_HH#mm#ss}.jpg");
                //获取屏幕模型
                Rectangle tScreenRect = Screen.AllScreens[0].Bounds;

                //按指定大小建立位图，其尺寸一般为屏幕尺寸
                Bitmap tSrcBitmap = new Bitmap(tScreenRect.Width, tScreenRect.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb);

                //用此位图建立画布
                Graphics tMemoryGrahics = Graphics.FromImage(tSrcBitmap);

                //将屏幕图像拷贝到内存位图里 进行后续的截图操作
                tMemoryGrahics.CopyFromScreen(tScreenRect.Left, tScreenRect.Top, 0, 0, tScreenRect.Size);
                tMemoryGrahics.Dispose();
                //以下代码保存整个图象
                if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")))) Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));
                tSrcBitmap.Save(images, System.Drawing.Imaging.ImageFormat.Jpeg);
                tSrcBitmap.Dispose();

                return new FileInfo(images);
            }
            catch
            {
                // Any failure, such as a folder that cannot be written, returns null.
                return null;
            }
        }
        /// <summary>
        /// 截取屏幕区域
        /// </summary>
        /// <returns></returns>
        public static Bitmap ScreenCapture()
        {
            // The copy starts at desktop point 0,0 using the first screen's size. This matches
            // that screen only when it begins at the origin.
            Bitmap bmp = new Bitmap(Screen.AllScreens[0].Bounds.Width, Screen.AllScreens[0].Bounds.Height);
            //创建一个graphics对象
            Graphics g = Graphics.FromImage(bmp);
            //把屏幕绘图
            g.CopyFromScreen(new Point(0, 0), new Point(0, 0), new Size(Screen.AllScreens[0].Bounds.Width, Screen.AllScreens[0].Bounds.Height));
            g.Dispose();

            FormScreenCapture formScreenCapture = new FormScreenCapture();

            formScreenCapture.BackgroundImage = bmp;
            formScreenCapture.originBmp = bmp;
            formScreenCapture.WindowState = FormWindowState.Maximized;
            Bitmap result;
            // Closing or cancelling the dialog gives null. OK returns whatever originBmp holds
            // when the dialog closes.
            if (formScreenCapture.ShowDialog() == DialogResult.OK)
            {
                result = formScreenCapture.originBmp;
            }
            else
            {
                result = null;
            }

            formScreenCapture.Dispose();
            if (result == null)
            {
                bmp.Dispose();
            }
            return result;
        }
    }
}
