using System;
using System.Collections.Generic;
using System.IO;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// The program's own settings (GlobalValue.appSetting): read from a JSON file by SystemInit.初始化设置项, written
    /// back by SaveAI, and stored in the AppSetting table by name.
    /// </summary>
    public partial class AppSetting
    {
        [JsonProperty] public string DSID { get; set; }
        /// <summary>DSID as a file or pool name: without ':', ',', '.' and '*'.</summary>
        [Column(IsIgnore = true)]
        public string DSIDsin => (DSID ?? "").Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "");
        [JsonProperty] public string localuuid { get; set; }
        [JsonProperty] public string GroupName { get; set; }
        [JsonProperty] public string ChatUserName { get; set; }
        [JsonProperty] public string SyncYunCode { get; set; }
        [JsonProperty] public string CashtorCode { get; set; }
        [JsonProperty] public bool UseCache { get; set; }
        [JsonProperty] public bool WarmupDataConnection { get; set; }

        [JsonProperty] public string AfterCheckoutExportPath { get; set; }
        [JsonProperty] public bool AfterCheckoutExportAuto { get; set; }
        [JsonProperty, JsonMap] public List<string> InterfacePath { get; set; } = new List<string> { "" };
        [JsonProperty, JsonMap] public List<FtpSetting> FTPs { get; set; } = new List<FtpSetting> { new FtpSetting(), new FtpSetting() };
        /// <summary>The price label printer's sizes (FormBarcodeExpressPro): title, second price, price, barcode height (0: none).</summary>
        [JsonProperty, JsonMap] public Dictionary<string, int> BarcodeExCfg { get; set; } = BarcodeExCfgDefault;
        /// <summary>The price label printer's texts: before and after each price, before the title, the second price and the price.</summary>
        [JsonProperty, JsonMap] public Dictionary<string, string> BarcodeExCfgII { get; set; } = BarcodeExCfgIIDefault;
        /// <summary>The label's sizes as FormBarcodeExpressPro's reset puts them back (normal text, a barcode 60 dots high).</summary>
        public static Dictionary<string, int> BarcodeExCfgDefault => new Dictionary<string, int> { ["标题"] = 0, ["价格2"] = 0, ["价格"] = 0, ["条码高度"] = 60 };
        /// <summary>The label's texts as the reset puts them back: the euro after each price, no other text.</summary>
        public static Dictionary<string, string> BarcodeExCfgIIDefault => new Dictionary<string, string> { ["价格前"] = "", ["价格后"] = "€", ["标题前"] = "", ["价格2标签"] = "", ["价格标签"] = "" };

        /// <summary>The discounts on top (折上折 I, II) also take the products marked out of the discounts (FormOrderDiscountPlus shows it).</summary>
        [JsonProperty] public bool EnableDtoIWithStarProducts { get; set; }
        [JsonProperty] public bool EnableDtoIIWithStarProducts { get; set; }

        [JsonProperty] public bool ExcelNoAutoFilter { get; set; }
        [JsonProperty] public bool ExcelTableStylesNone { get; set; }
        [JsonProperty] public bool CellReadonlyToGreen { get; set; }
        [JsonProperty] public bool CustomerDisableDel { get; set; }
        [JsonProperty] public bool DisplayFunctionNumber { get; set; }
        [JsonProperty] public bool EnableDtoI { get; set; }
        [JsonProperty] public bool EnableDtoII { get; set; }
        [JsonProperty] public string ForciblyNotDtoIDtoII { get; set; } = "";
        [JsonProperty] public bool EnableOrdersEditModelLite { get; set; }
        [JsonProperty] public bool UseMoreFacturaSeriel { get; set; }
        [JsonProperty] public bool SalesCalcWeightTotal { get; set; }
        [JsonProperty] public bool VoucherPrintAfterCheckout { get; set; }
        [JsonProperty] public bool PrintToPrintServer { get; set; }
        [JsonProperty] public bool PurchaseShowPhoto { get; set; }
        [JsonProperty] public bool PurchaseShowUnitsInStock2 { get; set; }
        [JsonProperty] public bool OrdersListShowCheckRemark { get; set; }
        [JsonProperty] public bool OrdersListShowFreePosRemark { get; set; }
        [JsonProperty] public bool OrdersListShowNeedPay { get; set; }
        [JsonProperty] public bool OrdersListShowTaxType { get; set; }
        [JsonProperty] public bool FormMiniWebAPPWindowMax { get; set; }
        [JsonProperty] public bool FormMiniWebAppAutoLoadOrderDetails { get; set; }
        [JsonProperty] public bool AutoAppCustomerNameTransToPinyin { get; set; }
        [JsonProperty] public bool AutoAppSaveInfoII2miniOrders { get; set; }
        [JsonProperty] public bool EnableCashtorMinimumAmountCheck { get; set; }
        [JsonProperty] public bool EnableCashtorMinimumAmountCheckBut20 { get; set; }
        [JsonProperty] public bool EInvoiceItaliaNewVer { get; set; }
        [JsonProperty] public bool EInvoiceItaliaBarcodefrontOfName { get; set; }
        [JsonProperty] public string EInvoiceItaliaVISAcode { get; set; }
        [JsonProperty] public string DSP2minitorConfigPicDir { get; set; }
        [JsonProperty] public int DSP2minitorConfigPicTick { get; set; } = 5;
        [JsonProperty] public int DSP2minitorConfigSplit { get; set; } = 400;
        /// <summary>How FormFXmain reads an Excel file: [0] OLEDB, [1] NPOI, [2] EPPlus (all three no longer used), [3] MagicodesIE.</summary>
        [JsonProperty] public int ExcelImportMethod { get; set; } = 3;

        // The sync plan (计划同步) of each shop: where it sends, and what.
        [JsonProperty, JsonMap] public List<CoreIdSetting> COREIDS { get; set; } = new List<CoreIdSetting>();
        [JsonProperty] public bool SyncPricePurchase { get; set; } = true;
        [JsonProperty] public bool SyncStatus { get; set; } = true;
        [JsonProperty] public string UnsyncPriceTag { get; set; } = "";
        [JsonProperty] public bool IgnoreSecondLevelCategories { get; set; }
        [JsonProperty] public string AppPhotoUrl { get; set; }

        /// <summary>The file these settings were read from (SystemInit.初始化设置项, Web读取设置).</summary>
        [Column(IsIgnore = true)]
        public string SettingFile { get; set; }

        /// <summary>Writes the settings back to their file; caller names who asked, for the log.</summary>
        public void SaveAI(string caller)
        {
            if (string.IsNullOrEmpty(SettingFile)) return;
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(SettingFile)));
            File.WriteAllText(SettingFile, JsonConvert.SerializeObject(this, Formatting.Indented));
            DORVOLIO.Services.Ultis.Log($"SaveAI {caller}: {SettingFile}");
        }

        /// <summary>A shop's settings as its web side wrote them (uploads/&lt;DSID&gt;.ini); none there gives the defaults.</summary>
        public AppSetting Web读取设置(string file)
        {
            var setting = File.Exists(file) ? JsonConvert.DeserializeObject<AppSetting>(File.ReadAllText(file)) ?? new AppSetting() : new AppSetting();
            setting.SettingFile = file;
            return setting;
        }
    }

    /// <summary>One target of the sync plan: the store's name and how prices and names go there.</summary>
    public class CoreIdSetting
    {
        public string COREID { get; set; }
        public int SyncPrice { get; set; } = 1;
        public bool SyncProductName { get; set; } = true;
    }

    /// <summary>An FTP server the closing export is sent to.</summary>
    public class FtpSetting
    {
        public bool AutoSend { get; set; }
        public string HostName { get; set; }
        public int Port { get; set; } = 21;
        public string Username { get; set; }
        public string Password { get; set; }
        /// <summary>The session key a web service gave on login (FormSaveB2B).</summary>
        public string Token { get; set; }
    }
}
