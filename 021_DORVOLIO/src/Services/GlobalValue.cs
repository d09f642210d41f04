using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using DORVOLIO.Models.Entity;

namespace DORVOLIO.Services
{
    /// <summary>
    /// 公共: what the whole program shares once started (one for the program, from the service container): the
    /// settings, the photo folders, the sync progress and the other shops' servers.
    /// </summary>
    public class GlobalValue : INotifyPropertyChanged
    {
        public event PropertyChangedEventHandler PropertyChanged;

        public AppSetting appSetting { get; set; } = new AppSetting();
        public AppSettingSimple AppSettingSimple { get; set; } = new AppSettingSimple();

        /// <summary>The photo folder (App.Main: Personal\Photo) and this shop's folder in it.</summary>
        public string FolderPath { get; set; }
        public string FolderPathDSID { get; set; }
        /// <summary>The folder of the program, under which uploads/ and the settings lie.</summary>
        public string HostEnvironment { get; set; } = AppDomain.CurrentDomain.BaseDirectory;
        public string UserName { get; set; } = Environment.UserName;

        public bool IsBusy { get; set; }
        public double Syncprogress { get; set; }
        public string SyncInfo { get; set; }

        public bool EnableDtoIWithStarProducts { get => appSetting.EnableDtoIWithStarProducts; set => appSetting.EnableDtoIWithStarProducts = value; }
        public bool EnableDtoIIWithStarProducts { get => appSetting.EnableDtoIIWithStarProducts; set => appSetting.EnableDtoIIWithStarProducts = value; }

        /// <summary>The other shops' servers that answered (entry 0 is this machine); App.多点数据预热 fills it.</summary>
        public List<RemoteStrs> 多点数据 { get; set; } = new List<RemoteStrs>();

        /// <summary>An image read from a file of the cache without holding the file open; null when there is none.</summary>
        public Image GetImageFromCacheLocalFile(string path)
        {
            if (string.IsNullOrEmpty(path) || !File.Exists(path))
                return null;
            using (var ms = new MemoryStream(File.ReadAllBytes(path)))
                return new Bitmap(Image.FromStream(ms));
        }
    }

    /// <summary>The plain options of the settings forms (Form附加设置 and the forms of 007), saved by AppSettingDataService.</summary>
    public class AppSettingSimple : DORVOLIO.Models.Dto.DataTableBase
    {

        public bool UseTemplateOrderA4 { get; set; }
        public bool TemplateOrderA4Preview { get; set; }
        public bool TemplateOrderA4PreviewWithSumatraPDF { get; set; }
        public bool TicketBeep { get; set; }
        public bool ProductInfiniteLoading { get; set; }
        public bool ExportExcelWithClientShortName { get; set; }
        public bool ExportExcelWithClientInfoAndTotal { get; set; }
        public bool ExportExcelPacksFormatWithNumerical { get; set; }
        public bool EnableShortcutsSwitchVale { get; set; }
        public bool EnableShortcutsSwitchPrinter { get; set; }
        public bool EnableShortcutsPrint { get; set; }
        public bool EnableShortcutsInvoice { get; set; }
        public bool EnablePOSRedsys { get; set; }
        public bool CloudEnable { get; set; }
        public string CloudToken { get; set; }
        public bool AfterExportPDFLocatefile { get; set; }
        public bool AfterExportExcelLocatefile { get; set; }
        public bool A4WithNaturalOrdering { get; set; }
        public bool ProductGroupEnable { get; set; }
        public bool ProductsDatesGroupEnable { get; set; }
        public bool EnableOrderEmployeesSelectStyleSimple { get; set; }
        public int ExportExcelPacksFormat { get; set; }
    }
}
