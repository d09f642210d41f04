using System;
using System.IO;
using Newtonsoft.Json;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The settings forms' options (GlobalValue.AppSettingSimple): read from AppSettingAPI461.json beside the program's
    /// settings file when the service is made, written back by AppSettingAPI461_Save.
    /// </summary>
    public partial class AppSettingDataService
    {
        private readonly GlobalValue 公共;

        public AppSettingDataService(GlobalValue 公共)
        {
            this.公共 = 公共;
            try
            {
                if (File.Exists(SettingFile))
                    JsonConvert.PopulateObject(File.ReadAllText(SettingFile), 公共.AppSettingSimple);
            }
            catch (Exception ex)
            {
                Ultis.Log("AppSettingAPI461: " + ex.Message);
            }
        }

        public AppSettingSimple AppSettingAPI_461 => 公共.AppSettingSimple;

        private string SettingFile => Path.Combine(
            string.IsNullOrEmpty(公共.appSetting.SettingFile) ? AppDomain.CurrentDomain.BaseDirectory : Path.GetDirectoryName(Path.GetFullPath(公共.appSetting.SettingFile)),
            "AppSettingAPI461.json");

        /// <summary>Writes the options to their file (each caller passes true).</summary>
        public void AppSettingAPI461_Save(bool 立即)
        {
            File.WriteAllText(SettingFile, JsonConvert.SerializeObject(公共.AppSettingSimple, Formatting.Indented));
        }
    }
}
