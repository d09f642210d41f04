/*
 * Watches a local folder tree and forwards its changes to SyncDropBox calls. The watched root is
 * FolderPath combined with DSIDsin, and starting the watcher creates that root and a fixed set of
 * subfolders. FileSystemWatcher events then go through OnProcess or OnRenamed to one handler per
 * kind of change. The handlers turn the event's relative name into a forward-slash path prefixed
 * with DSIDsin. They then create or delete that path under "/APP", or hand the file to
 * StartSyncOne. Dispose detaches the handlers and releases the watcher.
 */
using System.IO;
using System;
using System.Collections.Generic;

namespace DORVOLIO.Services
{
    public class WatchDir : IDisposable
    {
        private string FolderPath;
        /// <summary>
        /// DSIDsin is both the subfolder of FolderPath that is watched and the first segment of
        /// every remote path the handlers build.
        /// </summary>
        private string DSIDsin;

        private FileSystemWatcher watcher;
        /// <summary>
        /// With AutoStart false nothing is watched until Start is called; filename is the watcher
        /// filter, "*.*" by default.
        /// </summary>
        public WatchDir(string FolderPath, string DSIDsin,string filename = "*.*" ,bool AutoStart = true)
        {
            this.FolderPath = FolderPath;
            this.DSIDsin = DSIDsin;
            if (AutoStart) WatcherStart(Path.Combine(FolderPath, DSIDsin), filename);
        }

        public void Start(string filename = "*.*") => WatcherStart(Path.Combine(FolderPath, DSIDsin), filename);
       
       
        private void WatcherStart(string path, string filter)
        {
            if (!Directory.Exists(path)) Directory.CreateDirectory(path);
            // The internal buffer is 1024 * 1024 * 10 = 10,485,760 bytes, leaving room for large
            // bursts of events before the buffer overflows.
            watcher = new FileSystemWatcher(path, filter)
            {
                EnableRaisingEvents = true,
                IncludeSubdirectories = true,
                InternalBufferSize = 1024 * 1024 * 10,
                NotifyFilter = NotifyFilters.FileName
                                | NotifyFilters.DirectoryName
                                | NotifyFilters.Attributes
                                | NotifyFilters.Size
                                | NotifyFilters.LastWrite
                                | NotifyFilters.LastAccess
                                | NotifyFilters.CreationTime
                                | NotifyFilters.Security
            };

            watcher.Changed += new FileSystemEventHandler(OnProcess);
            watcher.Created += new FileSystemEventHandler(OnProcess);
            watcher.Deleted += new FileSystemEventHandler(OnProcess);
            watcher.Renamed += new RenamedEventHandler(OnRenamed);
            // This runs after the handlers are attached, so creating the subfolders here can raise
            // Created events that OnCreated forwards.
            InitSyncDirs(path);
        }
        private static void InitSyncDirs(string path)
        {
            // There are twenty fixed subfolders, and any that already exist are left as they are.
            List<string> dirs = new List<string>() {"Product", "Category", "CategoryParent", "User", "Client", "Supplier", "Home", "Temp", "MiniUsers", "Seller", "Spec", "Promotions", "SellerPics", "Coupon", "MemberLevel", "Notice", "Public", "Mp4", "Mp3", "Wav" };
            dirs
                .ForEach(item => {
                    if (!Directory.Exists(Path.Combine(path, item)))
                    {
                        Directory.CreateDirectory(Path.Combine(path, item));
                    }
                });
        }
        /// <summary>
        /// Renamed events never reach this method; they go to OnRenamed.
        /// </summary>
        private void OnProcess(object source, FileSystemEventArgs e)
        {
            if (e.ChangeType == WatcherChangeTypes.Created)
            {   //新建文件或文件夹
                OnCreated(source, e);
            }
            else if (e.ChangeType == WatcherChangeTypes.Changed)
            {    //文件或文件夹被改变 
                OnChanged(source, e);
            }
            else if (e.ChangeType == WatcherChangeTypes.Deleted)
            {   //文件或文件夹可能被删除
                OnDeleted(source, e);
            }
        }
        private async void OnCreated(object source, FileSystemEventArgs e)
        {
            Console.WriteLine($"文件{(File.Exists(e.FullPath) ? "" : "夹")}新建 {e.ChangeType} \r\n {e.FullPath} \r\n {e.Name}");
            // Only folders are forwarded when created; this handler sends nothing for a new file.
            if (Directory.Exists(e.FullPath))
            {
                // e.Name is relative to the watched root, so DSIDsin "abc" and Name "Product\New"
                // give "abc/Product/New".
                var subDir = DSIDsin + "/" + e.Name.Replace("\\", "/");
                await new SyncDropBox().CreateFolder(subDir, "/APP");
            }
        }
        
        private void OnChanged(object source, FileSystemEventArgs e)
        {
            Console.WriteLine($"文件{(File.Exists(e.FullPath) ? "" : "夹")}改变{e.ChangeType} \r\n FullPath {e.FullPath} \r\n Name {e.Name}");
            if(File.Exists(e.FullPath))
            {
                var name = Path.GetFileName(e.FullPath);
                // rest is the file's relative folder: Name "Product\sub\a.jpg" minus "a.jpg"
                // leaves "Product\sub\", which is trimmed and converted to "Product/sub"; a file
                // at the root gives "".
                var rest = e.Name.Substring(0, e.Name.Length - name.Length).TrimEnd(new char[] { '\\' }).Replace("\\", "/");

                SyncDropBox db = new SyncDropBox();
                db.StartSyncOne(e.FullPath, this.FolderPath, this.DSIDsin, rest);
            }
        }
        private async void OnDeleted(object source, FileSystemEventArgs e)
        {
            Console.WriteLine($"文件{(File.Exists(e.FullPath) ? "" : "夹")}删除{e.ChangeType} \r\n {e.FullPath} \r\n {e.Name}");
            // After a deletion the path no longer exists, so this check passes for deleted files
            // and folders alike.
            if (!Directory.Exists(e.FullPath))
            {
                var subDir = DSIDsin + "/" + e.Name.Replace("\\", "/");
                await new SyncDropBox().Deleted(subDir, "/APP");
            }
        }

        private async void OnRenamed(object source, RenamedEventArgs e)
        {
            Console.WriteLine($"文件{(File.Exists(e.FullPath) ? "" : "夹")}重命名{e.ChangeType} \r\n {e.FullPath} \r\n {e.Name}");
            // Only renamed files are forwarded, so folder renames send nothing. The remote entry
            // at the old name is deleted first, and then OnChanged syncs the file under its new
            // name. This works because RenamedEventArgs is a FileSystemEventArgs whose Name is the
            // new name.
            if (File.Exists(e.FullPath))
            {
                var subDir = DSIDsin + "/" + e.OldName.Replace("\\", "/");
                await new SyncDropBox().Deleted(subDir, "/APP");
                OnChanged(source, e);
            }
        }
        public void Dispose()
        {
            // Removing a newly created delegate still detaches the handler, because delegates
            // compare equal when they wrap the same method on the same instance.
            watcher.Changed -= new FileSystemEventHandler(OnProcess);
            watcher.Created -= new FileSystemEventHandler(OnProcess);
            watcher.Deleted -= new FileSystemEventHandler(OnProcess);
            watcher.Renamed -= new RenamedEventHandler(OnRenamed);
            watcher.Dispose();
            GC.SuppressFinalize(this);
            watcher = null;
        }
    }
}
