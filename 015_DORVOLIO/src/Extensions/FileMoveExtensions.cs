using System.IO;

namespace DORVOLIO.Extensions
{
    /// <summary>
    /// File moves written on the path text (HuaweiObsPureServices.UploadPhoto).
    /// </summary>
    public static class FileMoveExtensions
    {
        /// <summary>
        /// Moves the file at this path to destination; with overwrite an existing destination is replaced.
        /// </summary>
        public static void Move(this string sourcePath, string destinationPath, bool overwrite)
        {
            if (overwrite && File.Exists(destinationPath)) File.Delete(destinationPath);
            File.Move(sourcePath, destinationPath);
        }
    }
}
