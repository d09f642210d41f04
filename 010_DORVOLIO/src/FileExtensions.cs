/*
 * Shows a file in the system file manager: first through the shell API that opens the folder with
 * the item selected, then, if that throws, by starting Explorer with /select or, on Unix, xdg-open
 * on the folder. It also runs an action on a status-bar label from the thread that owns its strip.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace DORVOLIO;

public static class FileExtensions
{
    [DllImport("shell32.dll", CharSet = CharSet.Unicode)]
    private static extern IntPtr ILCreateFromPathW(string pszPath);

    [DllImport("shell32.dll")]
    private static extern int SHOpenFolderAndSelectItems(IntPtr pidlFolder, int cild, IntPtr apidl, int dwFlags);

    [DllImport("shell32.dll")]
    private static extern void ILFree(IntPtr pidl);

    /// <summary>
    /// 定位文件并选中
    /// </summary>
    public static string Locatefile(this string filePath)
    {
        try
        {
            filePath.OpenFolderAndSelectFile();
        }
        catch
        {
            // Any failure of the shell call, including an unresolvable path, falls back to
            // starting Explorer.
            new FileInfo(filePath).Locatefile();
        }

        return filePath;
    }

    /// <summary>
    /// 定位文件并选中
    /// </summary>
    public static FileInfo Locatefile(this FileInfo t)
    {
        if (Environment.OSVersion.Platform == PlatformID.Unix)
        {
            // No Explorer here: the desktop's file manager opens the file's folder, when there is one.
            try { Process.Start("xdg-open", $"\"{t.DirectoryName}\""); } catch (System.ComponentModel.Win32Exception) { }
            return t;
        }
        // Explorer's /select switch opens the parent folder with this file highlighted.
        Process.Start("Explorer", $"/select,\"{t.FullName}\"");
        return t;
    }

    public static void 浏览(string FilePath, string FileName)
    {
        // The two parts are joined with a backslash, so FilePath should not end in one.
        Process.Start("Explorer", $"/select,\"{FilePath}\\{FileName}\"");
    }

    /// <summary>
    /// 定位文件并选中
    /// </summary>
    public static void OpenFolderAndSelectFile(this string filePath)
    {
        if (filePath == null) throw new ArgumentNullException(nameof(filePath));

        var pidl = IntPtr.Zero;
        try
        {
            // Get PIDL from file path
            pidl = ILCreateFromPathW(filePath);
            // A zero PIDL means the path could not be resolved, reported as a missing file.
            if (pidl == IntPtr.Zero) throw new FileNotFoundException(null, filePath);
            // Open parent folder and select file                                    
            Marshal.ThrowExceptionForHR(SHOpenFolderAndSelectItems(pidl, 0, IntPtr.Zero, 0));
        }
        finally
        {
            // Freed in finally so the PIDL is released even when the shell call throws.
            ILFree(pidl);
        }
    }

    public static void ToolStripStatusInvokeAction<TControlType>(this TControlType control, Action<TControlType> del)
        where TControlType : ToolStripStatusLabel
    {
        // Invoke runs the delegate synchronously on the owning strip's UI thread; on that thread
        // it runs directly.
        if (control.GetCurrentParent().InvokeRequired)
            control.GetCurrentParent().Invoke(new Action(() => del(control)));
        else
            del(control);
    }
}
