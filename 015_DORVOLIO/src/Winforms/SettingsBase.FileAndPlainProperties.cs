/*
 * Names the per-executable INI file under a Config folder, holds a lazily created shared instance
 * and shared JSON options, and declares plain feature flags, formats and limits. The
 * PropertyChanged weaving adds change notification to the class, and BootstrapBlazor's
 * AutoGenerateClass makes tables generated from it searchable, sortable and filterable.
 */
using System;
using System.IO;
using System.Diagnostics;
using System.Text.Json;
using System.Text.Json.Serialization;
using System.ComponentModel;
using PropertyChanged;

using BootstrapBlazor.Components;
namespace DORVOLIO.Winforms
{
    [AutoGenerateClass(Searchable = true, Sortable = true, Filterable = true)]

    [AddINotifyPropertyChangedInterface]
    public partial class SettingsBase : INotifyPropertyChanged    //INotifyPropertyChanged是为了属性通知变化
    {
        /// <summary>
        /// Strips a fixed substring and ".exe" from the running module name, so module app.exe
        /// gives settingsapp.ini and each executable keeps its own file.
        /// </summary>
        public static string FileName = "settings" + System.Diagnostics.Process.GetCurrentProcess().MainModule.ModuleName.ToString().Replace("tienda_Sql", "").Replace(".exe", "") + ".ini";
        public static string SettingsFilename = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Config", FileName);


        /// <summary>
        /// Built by GetSettings on the first access to Value; Lazy's default mode runs that factory
        /// once, even across threads.
        /// </summary>
        private static readonly Lazy<SettingsBase> lazyInstanceBase = new Lazy<SettingsBase>(GetSettings);
        /// <summary>
        /// Serializer options shared by all users of the class, created with default settings.
        /// </summary>
        public static JsonSerializerOptions options = new();

        public bool UseEmployyeComision { get; set; }

        /// <summary>
        /// 是否在拆分订单的时候显示单据合计数
        /// </summary>
        public bool ShowPucharseTotalInOrders { get => showPucharseTotalInOrders; set => showPucharseTotalInOrders = value; }

        public bool ProductSRemarkToPname2 { get; set; }

        /// <summary>
        /// 是否启用离线模式，默认为false,现在默认此选项离线后启用
        /// </summary>
        public bool isLock { get; set; }

        public bool Order2010PIC_OrderByFamilyIdDesc { get => _Order2010PIC_OrderByFamilyIdDesc; set => _Order2010PIC_OrderByFamilyIdDesc = value; }

        /// <summary>
        /// 导出明细是否根据条码
        /// </summary>
        public bool ExpOrderBuBarcode { get => _ExpOrderBuBarcode; set => _ExpOrderBuBarcode = value; }

        public bool Order2010PIC_showOfertaNew { get; set; }

        public string? Albformat { get; set; }


        //punto积分软件相关的变量
        public bool PuntoRemoteUse { get => puntoRemoteUse; set => puntoRemoteUse = value; }

        public decimal PuntoDayUseProductLimit { get => puntoDayUseProductLimit; set => puntoDayUseProductLimit = value; }

        public decimal PuntoDayUseLimit { get => puntoDayUseLimit; set => puntoDayUseLimit = value; }
        public string? Facformat { get; set; }

        public decimal IVA_SYS4 { get; set; }
        public decimal IVA_SYS4_1 { get; set; }
    }

}
