using System;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Ultis
{
    /// <summary>
    /// Every method here reports failure by returning null rather than throwing.
    /// </summary>
    public class Base64Ultis
    {
        /// <summary>
        /// Set only by Base64StringToImageAsync, to the last file it saved.
        /// </summary>
        public FileInfo ReciveFile;
        /// <summary>
        /// 文件转为Base64
        /// </summary>
        /// <param name="Imagefilename"></param>
        /// <returns></returns>
        public async Task<string> FileToBase64StringAsync(string Imagefilename)
        {
            try
            {

                // FileMode.Open throws if the file is missing. The catch below turns this error,
                // and every other one, into null.
                FileStream file = new FileStream(Imagefilename, FileMode.Open);
                byte[] arr = new byte[file.Length];
                await file.ReadAsync(arr, 0, arr.Length);
                file.Close();

                // An empty file gives an empty string, while null means the read failed.
                return Convert.ToBase64String(arr);
            }
            catch
            {
                return null;
            }
        }
        /// <summary>
        /// 图片转为Base64
        /// </summary>
        /// <param name="Imagefilename"></param>
        /// <returns></returns>
        public string ImgToBase64String(string Imagefilename)
        {
            try
            {
                // Any format that GDI+ can open is re-encoded as JPEG, so the result is not the
                // file's original bytes.
                Bitmap bmp = new Bitmap(Imagefilename);

                MemoryStream ms = new MemoryStream();
                bmp.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg);
                bmp.Dispose();
                byte[] arr = new byte[ms.Length];
                // The stream is rewound after Save; otherwise Read would start at the end and copy
                // nothing.
                ms.Position = 0;
                ms.Read(arr, 0, (int)ms.Length);
                ms.Close();

                return Convert.ToBase64String(arr);
            }
            catch
            {
                return null;
            }
        }
        /// <summary>
        /// Base64转为文件
        /// </summary>
        /// <param name="strbase64"></param>
        /// <param name="filename"></param>
        /// <returns></returns>
        public async Task<FileInfo> Base64StringToFileAsync(string strbase64, string filename)
        {
            try
            {
                // Files go under files\yyyy-MM-dd, relative to the current working directory.
                if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")))) Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));
                filename = Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"), filename);
                // Text that is not Base64 throws here, before any file is opened, and the method
                // returns null.
                byte[] arr = Convert.FromBase64String(strbase64);
                FileStream savefile = new FileStream(filename, FileMode.Create);
                await savefile.WriteAsync(arr, 0, arr.Length);
                savefile.Close();
                newMessages(filename, "文件保存");

                return new FileInfo(filename);
            }
            catch
            {
                return null;
            }
        } 
        /// <summary>
        /// Base64转为图片
        /// </summary>
        /// <param name="strbase64"></param>
        /// <param name="filename"></param>
        /// <returns></returns>
        public async Task<Bitmap> Base64StringToImageAsync(string strbase64, string filename)
        {
            try
            {
                // Saving follows the same rules as Base64StringToFileAsync.
                if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")))) Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));
                filename = Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"), filename);
                byte[] arr = Convert.FromBase64String(strbase64);
                FileStream savefile = new FileStream(filename, FileMode.Create);
                await savefile.WriteAsync(arr, 0, arr.Length);
                savefile.Close();
                newMessages(filename, "文件保存");
                // This is set before decoding, so it points at the saved file even when the bytes
                // are not an image and null is returned.
                ReciveFile = new FileInfo(filename);
                MemoryStream ms = new MemoryStream(arr);
                // The bitmap is decoded from the bytes in memory, not read back from disk.
                var src = new Bitmap(ms);
                var bmp = new Bitmap(src);
                src.Dispose();
                ms.Close();
                return bmp;
            }
            catch
            {
                return null;
            }
        }
        /// <summary>
        /// 判断Base64
        /// </summary>
        /// <param name="base64String"></param>
        /// <returns></returns>
        private bool IsBase64(string base64String)
        {
            // These checks are stricter than decoding alone: FromBase64String skips whitespace,
            // but here any space or line break rejects the input. A 5-character string fails on
            // its length alone.
            if (string.IsNullOrEmpty(base64String) ||
                base64String.Length % 4 != 0 ||
                base64String.Contains(" ") ||
                base64String.Contains("\t") ||
                base64String.Contains("\r") ||
                base64String.Contains("\n"))
            {
                return false;
            }
            try
            {
                Convert.FromBase64String(base64String);
                return true;
            }
            catch
            {
                return false;
            }
        }
        /// <summary>
        /// 消息提示
        /// </summary>
        /// <param name="message"></param>
        /// <param name="user"></param>
        /// <param name="ConnectionId"></param>
        /// <param name="type"></param>
        private void newMessages(string message, string user = null, string ConnectionId = null, string type = null)
        {
        }
    }
}
