using DORVOLIO.Models;
using System;
using System.IO;
using System.Threading.Tasks;

namespace DORVOLIO.Services
{
    /// <summary>
    /// Mirrors the local cache folders to the cloud app folder ("/APP"). The cloud client is not
    /// to be had here: the cloud is the folder RemoteRoot, and a remote path "/APP/s1/Product/a.jpg"
    /// is RemoteRoot/APP/s1/Product/a.jpg.
    /// </summary>
    public class SyncDropBox
    {
        /// <summary>
        /// Folder that holds the cloud's tree.
        /// </summary>
        public static string RemoteRoot { get; set; } = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dropbox");

        /// <summary>
        /// Progress of StartSyncDropBox: one notice per file, the last with 已完成.
        /// </summary>
        public event Action<SyncObject> SyncEventLog;

        /// <summary>
        /// The options of FormDropbox's call are kept as given; their meaning is not in the repository.
        /// </summary>
        public SyncDropBox(params object[] options)
        {
            Options = options;
        }

        public object[] Options { get; }

        private static string Remote(string root, string path)
            => Path.Combine(RemoteRoot, ((root ?? "/APP").Trim('/') + "/" + (path ?? "").Trim('/')).Trim('/').Replace('/', Path.DirectorySeparatorChar));

        public Task CreateFolder(string subDir, string root)
        {
            Directory.CreateDirectory(Remote(root, subDir));
            return Task.CompletedTask;
        }

        /// <summary>
        /// Removes the remote file or folder.
        /// </summary>
        public Task Deleted(string subDir, string root)
        {
            var target = Remote(root, subDir);
            if (File.Exists(target)) File.Delete(target);
            else if (Directory.Exists(target)) Directory.Delete(target, true);
            return Task.CompletedTask;
        }

        /// <summary>
        /// Uploads one file of FolderPath/DSIDsin/rest to /APP/DSIDsin/rest.
        /// </summary>
        public void StartSyncOne(string fullPath, string folderPath, string dsidsin, string rest)
        {
            var target = Remote("/APP", dsidsin + "/" + rest + "/" + Path.GetFileName(fullPath));
            Directory.CreateDirectory(Path.GetDirectoryName(target));
            File.Copy(fullPath, target, true);
        }

        /// <summary>
        /// Uploads, in the background, every file of FolderPath/DSIDsin/subDir whose remote copy is
        /// missing or differs in size or time, telling SyncEventLog of each.
        /// </summary>
        public void StartSyncDropBox(string folderPath, string dsidsin, string subDir, string root, bool wait = false, object arg6 = null, object arg7 = null, object arg8 = null)
        {
            var task = Task.Run(() => SyncFolder(folderPath, dsidsin, subDir, root));
            if (wait) task.Wait();
        }

        private void SyncFolder(string folderPath, string dsidsin, string subDir, string root)
        {
            var local = Path.Combine(folderPath, dsidsin, subDir ?? "");
            var files = Directory.Exists(local) ? Directory.GetFiles(local, "*", SearchOption.AllDirectories) : new string[0];
            var state = new SyncObject { 总文件 = files.Length };
            foreach (var file in files)
            {
                var relative = file.Substring(local.Length).TrimStart(Path.DirectorySeparatorChar).Replace(Path.DirectorySeparatorChar, '/');
                var target = Remote(root, dsidsin + "/" + (string.IsNullOrEmpty(subDir) ? "" : subDir + "/") + relative);
                var source = new FileInfo(file);
                var copy = new FileInfo(target);
                if (!copy.Exists || copy.Length != source.Length || copy.LastWriteTimeUtc < source.LastWriteTimeUtc)
                {
                    Directory.CreateDirectory(copy.DirectoryName);
                    File.Copy(file, target, true);
                    state.debuginfo = target;
                }
                state.已处理++;
                state.info = relative;
                SyncEventLog?.Invoke(state);
            }
            state.已完成 = true;
            state.info = $"{state.已处理}/{state.总文件}";
            SyncEventLog?.Invoke(state);
        }
    }
}
