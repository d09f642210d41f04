using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Threading.Tasks;

namespace DORVOLIO.Winforms;

public class Base64Ultis
{
    /// <summary>
    /// Set only by Base64StringToImageAsync, after the file is written.
    /// </summary>
    public FileInfo ReciveFile;

    /// <summary>
    /// 使用base64传输文件
    /// </summary>
    /// <param name="Imagefilename"></param>
    public async Task<string> FileToBase64StringAsync(string Imagefilename)
    {
        // Returns null on any failure, such as a missing or locked file.
        try
        {
            var file = new FileStream(Imagefilename, FileMode.Open);
            var arr = new byte[file.Length];
            await file.ReadAsync(arr, 0, arr.Length);
            file.Close();
            return System.Convert.ToBase64String(arr);
        }
        catch
        {
            return null;
        }
    }

    /// <summary>
    /// 将图片转换为Base64编码
    /// </summary>
    public string ImgToBase64String(string Imagefilename)
    {
        try
        {
            // The image is re-encoded as JPEG, so the result is not the file's own bytes. Any
            // format GDI+ can load is accepted.
            Bitmap bmp = new Bitmap(Imagefilename);

            MemoryStream ms = new MemoryStream();
            bmp.Save(ms, ImageFormat.Jpeg);
            bmp.Dispose();
            var arr = new byte[ms.Length];
            ms.Position = 0;
            ms.Read(arr, 0, (int)ms.Length);
            ms.Close();
            return System.Convert.ToBase64String(arr);
        }
        catch
        {
            return null;
        }
    }

    /// <summary>
    /// 使用base64传输文件返回 System.IO.FileStream savefile
    /// </summary>
    public async Task<FileInfo> Base64StringToFileAsync(string strbase64, string filename)
    {
        try
        {
            // Files go to files\<today> under the working directory, and a file with the same name
            // is overwritten. Invalid Base64 or a rejected name returns null.
            if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"))))
                Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));
            filename = CombineInFolder(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")), filename);
            var arr = System.Convert.FromBase64String(strbase64);
            var savefile = new FileStream(filename, FileMode.Create);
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

    public async Task<Bitmap> Base64StringToImageAsync(string strbase64, string filename)
    {
        try
        {
            if (!Directory.Exists(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd"))))
                Directory.CreateDirectory(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")));
            filename = CombineInFolder(Path.Combine("files", DateTime.Now.ToString("yyyy-MM-dd")), filename);
            var arr = System.Convert.FromBase64String(strbase64);
            // The bytes are saved before they are decoded as an image. Non-image data is still
            // written and ReciveFile is still set before null is returned.
            var savefile = new FileStream(filename, FileMode.Create);
            await savefile.WriteAsync(arr, 0, arr.Length);
            savefile.Close();

            newMessages(filename, "文件保存");
            ReciveFile = new FileInfo(filename);

            var ms = new MemoryStream(arr);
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
    /// 判断base64掩码
    /// </summary>
    private bool IsBase64(string base64String)
    {
        // FromBase64String skips whitespace, so these checks reject input the decoder alone would
        // accept. "QUJD" passes; "QUJ" fails on length.
        if (!string.IsNullOrEmpty(base64String) && base64String.Length % 4 == 0
                                                 && !base64String.Contains(" ") && !base64String.Contains("\t")
                                                 && !base64String.Contains("\r") && !base64String.Contains("\n"))
            try
            {
                var valBytes = System.Convert.FromBase64String(base64String);
                return true;
            }
            catch
            {
                return false;
            }

        return false;
    }

    private void newMessages(string message, string user = null, string ConnectionId = null, string type = null)
    {
    }

    private static string CombineInFolder(string folder, string name)
    {
        // The trailing separator stops a sibling such as "files\ab" from matching the base
        // "files\a". Names like "..\x" or absolute paths resolve outside the folder and throw.
        var basePath = Path.GetFullPath(folder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) + Path.DirectorySeparatorChar;
        var path = Path.Combine(folder, name);
        if (!Path.GetFullPath(path).StartsWith(basePath, StringComparison.OrdinalIgnoreCase))
            throw new UnauthorizedAccessException();
        return path;
    }
}
