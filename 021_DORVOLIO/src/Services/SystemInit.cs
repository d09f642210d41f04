using System;
using System.IO;
using Microsoft.Extensions.Logging;
using Newtonsoft.Json;

namespace DORVOLIO.Services
{
    /// <summary>
    /// What App.Main does first: reads the program's settings into GlobalValue.appSetting and makes the folders the
    /// program writes to.
    /// </summary>
    public class SystemInit
    {
        private readonly GlobalValue 公共;
        private readonly ILogger<SystemInit> logger;

        public SystemInit(GlobalValue 公共, ILogger<SystemInit> logger)
        {
            this.公共 = 公共;
            this.logger = logger;
        }

        /// <summary>
        /// Reads &lt;folder&gt;/&lt;name&gt;.json (the program's folder when folder is empty) into appSetting; a missing
        /// file, or 重置, writes the current settings out as the file.
        /// </summary>
        public void 初始化设置项(string name, bool 重置, string folder)
        {
            var dir = string.IsNullOrEmpty(folder) ? AppDomain.CurrentDomain.BaseDirectory : folder;
            var file = Path.Combine(dir, name + ".json");
            try
            {
                if (!重置 && File.Exists(file))
                    JsonConvert.PopulateObject(File.ReadAllText(file), 公共.appSetting, new JsonSerializerSettings { ObjectCreationHandling = ObjectCreationHandling.Replace });
                公共.appSetting.SettingFile = file;
                if (重置 || !File.Exists(file))
                    公共.appSetting.SaveAI("初始化设置项");
            }
            catch (Exception ex)
            {
                logger?.LogError(ex, $"初始化设置项 {file}: {ex.Message}");
            }
        }

        /// <summary>
        /// Makes the photo folder and this shop's folder in it (FolderPathDSID), and the closing export folder; 清空
        /// empties this shop's folder first. sub, when given, is made inside this shop's folder too.
        /// </summary>
        public void 初始化文件夹(bool 清空, string sub)
        {
            try
            {
                if (string.IsNullOrEmpty(公共.FolderPath))
                    公共.FolderPath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Photo");
                公共.FolderPathDSID = Path.Combine(公共.FolderPath, 公共.appSetting.DSIDsin);
                if (清空 && Directory.Exists(公共.FolderPathDSID))
                    Directory.Delete(公共.FolderPathDSID, true);
                Directory.CreateDirectory(公共.FolderPathDSID);
                if (!string.IsNullOrEmpty(sub))
                    Directory.CreateDirectory(Path.Combine(公共.FolderPathDSID, sub));
                if (!string.IsNullOrEmpty(公共.appSetting.AfterCheckoutExportPath))
                    Directory.CreateDirectory(公共.appSetting.AfterCheckoutExportPath);
            }
            catch (Exception ex)
            {
                logger?.LogError(ex, $"初始化文件夹: {ex.Message}");
            }
        }
    }
}
