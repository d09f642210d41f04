using System;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Security.Cryptography;
using System.Threading;

namespace DORVOLIO
{
    /// <summary>
    /// The members of DORVOLIO.Tools that the main program (027) calls: file hashes for the photo sync,
    /// pictures read without holding their file, the date text of the product's ProductName3, the UI thread.
    /// </summary>
    public static partial class Tools
    {
        /// <summary>The id of the thread that shows the toasts; the program sets it before it asks IsMainThread.</summary>
        public static int mainThreadId { get; set; }

        /// <summary>True on the thread that mainThreadId names.</summary>
        public static bool IsMainThread => Thread.CurrentThread.ManagedThreadId == mainThreadId;

        /// <summary>
        /// The MD5 of the file's bytes as 32 lower-case hex digits: the photos are stored on the server under this
        /// name, and the server's list of hashes is searched for it.
        /// </summary>
        public static string GetFileMd5Hash(string path)
        {
            using (var md5 = MD5.Create())
            using (var stream = File.OpenRead(path))
                return BitConverter.ToString(md5.ComputeHash(stream)).Replace("-", "").ToLowerInvariant();
        }

        /// <summary>
        /// A number test in the form the program calls it (value, flag): every caller passes False, and the value is
        /// tested as text like IsNumeric(text). Nothing is not a number.
        /// </summary>
        public static bool IsNumeric(object value, bool flag) => value != null && value != DBNull.Value && IsNumeric(Convert.ToString(value, CultureInfo.CurrentCulture));

        /// <summary>The picture in the file, copied into memory so that the file stays free to be replaced or deleted.</summary>
        public static Image FileToImage(string path)
        {
            using (var stream = new MemoryStream(File.ReadAllBytes(path)))
            using (var image = Image.FromStream(stream))
                return new Bitmap(image);
        }

        /// <summary>The date as the Spanish shops write it, dd/MM/yyyy: the text that products keep in ProductName3.</summary>
        public static string ConvDateES(DateTime date) => date.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture);

        /// <summary>Today's date as ConvDateES writes it: the date of a product's last edit (ProductName3).</summary>
        public static string NowDate() => ConvDateES(DateTime.Now);
    }
}
