namespace DORVOLIO.Winforms
{
    using System;
    using System.ComponentModel;
    using System.Text.Json.Serialization;

    /// <summary>
    /// 类 <c>SettingsBase</c> continue.
    /// </summary>
    public partial class SettingsBase : INotifyPropertyChanged
    {


        /// <summary>
        /// Every property below follows one pattern. The setter compares the backing field with the
        /// incoming value and returns without raising anything when they are equal, so assigning
        /// the current value again never produces a change notice. Only a real change reaches
        /// OnPropertyChanged, and it passes the property name, the value before the write and the
        /// value after it.
        /// </summary>
        public bool OrderPIC2010_Bulto2
        {
            // The getter returns the field directly, so reading a setting has no side effects and
            // raises no notice.
            get => this.avz;
            set
            {
                // The equality check runs before any write. Listeners are therefore told only
                // about actual transitions, for example false to true, and never about repeated
                // assignments of the same flag.
                if ((this.avz != value))
                {
                    // The old value must be read through the getter before the field is
                    // overwritten. Moving this line below the assignment would make oldValue and
                    // newValue identical in every notice.
                    var oldValue = this.OrderPIC2010_Bulto2;
                    this.avz = value;
                    // The new value is read back through the getter rather than taken from the
                    // value parameter. The notice therefore carries whatever the getter reports
                    // after the write.
                    var newValue = this.OrderPIC2010_Bulto2;
                    // nameof ties the reported name to the property identifier. Renaming the
                    // property also renames the name in the notice, so listeners that match on the
                    // old string would stop seeing it.
                    OnPropertyChanged(nameof(OrderPIC2010_Bulto2), oldValue, newValue);
                }
            }
        }

        public bool OrderA4_NoSort
        {
            get => this.awa;
            set
            {
                if ((this.awa != value))
                {
                    var oldValue = this.OrderA4_NoSort;
                    this.awa = value;
                    var newValue = this.OrderA4_NoSort;
                    OnPropertyChanged(nameof(OrderA4_NoSort), oldValue, newValue);
                }
            }
        }

        public bool OrderUseAllDto
        {
            get => this.awb;
            set
            {
                if ((this.awb != value))
                {
                    var oldValue = this.OrderUseAllDto;
                    this.awb = value;
                    var newValue = this.OrderUseAllDto;
                    OnPropertyChanged(nameof(OrderUseAllDto), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// For decimal, equality ignores scale. Changing 10.0m to 10.00m counts as no change,
        /// raises no notice, and keeps the field at its previous representation.
        /// </summary>
        public decimal OrderAllDtoPersent
        {
            get => this.awc;
            set
            {
                // 5m to 5.5m is a change and notifies. Setting 0m when the field already holds 0m
                // does not.
                if ((this.awc != value))
                {
                    var oldValue = this.OrderAllDtoPersent;
                    this.awc = value;
                    var newValue = this.OrderAllDtoPersent;
                    OnPropertyChanged(nameof(OrderAllDtoPersent), oldValue, newValue);
                }
            }
        }

        public bool AutoCleanAlbaran
        {
            get => this.awd;
            set
            {
                if ((this.awd != value))
                {
                    var oldValue = this.AutoCleanAlbaran;
                    this.awd = value;
                    var newValue = this.AutoCleanAlbaran;
                    OnPropertyChanged(nameof(AutoCleanAlbaran), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Decimal values compare by numeric value, so 30m and 30.0m are treated as the same and a
        /// switch between them is silent.
        /// </summary>
        public decimal AutoCleanAlbaranDIA
        {
            get => this.awe;
            set
            {
                if ((this.awe != value))
                {
                    var oldValue = this.AutoCleanAlbaranDIA;
                    this.awe = value;
                    var newValue = this.AutoCleanAlbaranDIA;
                    OnPropertyChanged(nameof(AutoCleanAlbaranDIA), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// DateTime equality compares ticks only and ignores Kind. Assigning the same instant with
        /// a different Kind, such as Local versus Unspecified, raises no notice and leaves the
        /// stored Kind unchanged.
        /// </summary>
        public System.DateTime AutoCleanDate
        {
            get => this.awf;
            set
            {
                // An assignment that differs by even one tick counts as a change and notifies.
                if ((this.awf != value))
                {
                    var oldValue = this.AutoCleanDate;
                    this.awf = value;
                    var newValue = this.AutoCleanDate;
                    OnPropertyChanged(nameof(AutoCleanDate), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// String comparison here is by value and is ordinal. Assigning an equal string raises no
        /// notice, but a change in letter case does.
        /// </summary>
        public string bakupServer
        {
            get => this.awg;
            set
            {
                // null and an empty string are different values, so moving between them raises a
                // notice. Two nulls compare equal and stay silent.
                if ((this.awg != value))
                {
                    var oldValue = this.bakupServer;
                    this.awg = value;
                    var newValue = this.bakupServer;
                    OnPropertyChanged(nameof(bakupServer), oldValue, newValue);
                }
            }
        }
        public bool PurchaseDirectPriceFormBuy
        {
            get => this.awh;
            set
            {
                if ((this.awh != value))
                {
                    var oldValue = this.PurchaseDirectPriceFormBuy;
                    this.awh = value;
                    var newValue = this.PurchaseDirectPriceFormBuy;
                    OnPropertyChanged(nameof(PurchaseDirectPriceFormBuy), oldValue, newValue);
                }
            }
        }

        public bool RemoteSyncCategories
        {
            get => this.awi;
            set
            {
                if ((this.awi != value))
                {
                    var oldValue = this.RemoteSyncCategories;
                    this.awi = value;
                    var newValue = this.RemoteSyncCategories;
                    OnPropertyChanged(nameof(RemoteSyncCategories), oldValue, newValue);
                }
            }
        }

        public bool ReportA4_withLogo
        {
            get => this.awj;
            set
            {
                if ((this.awj != value))
                {
                    var oldValue = this.ReportA4_withLogo;
                    this.awj = value;
                    var newValue = this.ReportA4_withLogo;
                    OnPropertyChanged(nameof(ReportA4_withLogo), oldValue, newValue);
                }
            }
        }

        public bool A4_format2011
        {
            get => this.awk;
            set
            {
                if ((this.awk != value))
                {
                    var oldValue = this.A4_format2011;
                    this.awk = value;
                    var newValue = this.A4_format2011;
                    OnPropertyChanged(nameof(A4_format2011), oldValue, newValue);
                }
            }
        }

        public bool OrderPeditoCONiva
        {
            get => this.awl;
            set
            {
                if ((this.awl != value))
                {
                    var oldValue = this.OrderPeditoCONiva;
                    this.awl = value;
                    var newValue = this.OrderPeditoCONiva;
                    OnPropertyChanged(nameof(OrderPeditoCONiva), oldValue, newValue);
                }
            }
        }

        public bool SysLog_AutoRefresh
        {
            get => this.awm;
            set
            {
                if ((this.awm != value))
                {
                    var oldValue = this.SysLog_AutoRefresh;
                    this.awm = value;
                    var newValue = this.SysLog_AutoRefresh;
                    OnPropertyChanged(nameof(SysLog_AutoRefresh), oldValue, newValue);
                }
            }
        }

        public bool orders_Remark_show
        {
            get => this.awn;
            set
            {
                if ((this.awn != value))
                {
                    var oldValue = this.orders_Remark_show;
                    this.awn = value;
                    var newValue = this.orders_Remark_show;
                    OnPropertyChanged(nameof(orders_Remark_show), oldValue, newValue);
                }
            }
        }

        public bool orders_print_perdito_show
        {
            get => this.awo;
            set
            {
                if ((this.awo != value))
                {
                    var oldValue = this.orders_print_perdito_show;
                    this.awo = value;
                    var newValue = this.orders_print_perdito_show;
                    OnPropertyChanged(nameof(orders_print_perdito_show), oldValue, newValue);
                }
            }
        }

        public bool ImpVale_No01
        {
            get => this.awp;
            set
            {
                if ((this.awp != value))
                {
                    var oldValue = this.ImpVale_No01;
                    this.awp = value;
                    var newValue = this.ImpVale_No01;
                    OnPropertyChanged(nameof(ImpVale_No01), oldValue, newValue);
                }
            }
        }

        public bool CusPay_TodayNoCalc
        {
            get => this.awq;
            set
            {
                if ((this.awq != value))
                {
                    var oldValue = this.CusPay_TodayNoCalc;
                    this.awq = value;
                    var newValue = this.CusPay_TodayNoCalc;
                    OnPropertyChanged(nameof(CusPay_TodayNoCalc), oldValue, newValue);
                }
            }
        }

        public bool Order2010PIC_showPrice2
        {
            get => this.awr;
            set
            {
                if ((this.awr != value))
                {
                    var oldValue = this.Order2010PIC_showPrice2;
                    this.awr = value;
                    var newValue = this.Order2010PIC_showPrice2;
                    OnPropertyChanged(nameof(Order2010PIC_showPrice2), oldValue, newValue);
                }
            }
        }

        public bool ProductSelectedNoClose
        {
            get => this.aws;
            set
            {
                if ((this.aws != value))
                {
                    var oldValue = this.ProductSelectedNoClose;
                    this.aws = value;
                    var newValue = this.ProductSelectedNoClose;
                    OnPropertyChanged(nameof(ProductSelectedNoClose), oldValue, newValue);
                }
            }
        }

        public bool Order2010PIC_showNaviBar
        {
            get => this.awt;
            set
            {
                if ((this.awt != value))
                {
                    var oldValue = this.Order2010PIC_showNaviBar;
                    this.awt = value;
                    var newValue = this.Order2010PIC_showNaviBar;
                    OnPropertyChanged(nameof(Order2010PIC_showNaviBar), oldValue, newValue);
                }
            }
        }

        public bool OrderReportShowValeCanTotal
        {
            get => this.awu;
            set
            {
                if ((this.awu != value))
                {
                    var oldValue = this.OrderReportShowValeCanTotal;
                    this.awu = value;
                    var newValue = this.OrderReportShowValeCanTotal;
                    OnPropertyChanged(nameof(OrderReportShowValeCanTotal), oldValue, newValue);
                }
            }
        }

        public bool RemoteSyncStock
        {
            get => this.awv;
            set
            {
                if ((this.awv != value))
                {
                    var oldValue = this.RemoteSyncStock;
                    this.awv = value;
                    var newValue = this.RemoteSyncStock;
                    OnPropertyChanged(nameof(RemoteSyncStock), oldValue, newValue);
                }
            }
        }

        public bool RemoteSyncPC
        {
            get => this.aww;
            set
            {
                if ((this.aww != value))
                {
                    var oldValue = this.RemoteSyncPC;
                    this.aww = value;
                    var newValue = this.RemoteSyncPC;
                    OnPropertyChanged(nameof(RemoteSyncPC), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// For an int, any different number notifies. The setter applies no range check, so
        /// negative or out-of-range codes are stored as given.
        /// </summary>
        public int ProductExportFormat
        {
            get => this.awx;
            set
            {
                if ((this.awx != value))
                {
                    var oldValue = this.ProductExportFormat;
                    this.awx = value;
                    var newValue = this.ProductExportFormat;
                    OnPropertyChanged(nameof(ProductExportFormat), oldValue, newValue);
                }
            }
        }

        public bool BarCodeUseP1andP2
        {
            get => this.awy;
            set
            {
                if ((this.awy != value))
                {
                    var oldValue = this.BarCodeUseP1andP2;
                    this.awy = value;
                    var newValue = this.BarCodeUseP1andP2;
                    OnPropertyChanged(nameof(BarCodeUseP1andP2), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The string equality rule applies. A difference only in case or in trailing spaces still
        /// counts as a change.
        /// </summary>
        public string Sys_Default_Currency
        {
            get => this.awz;
            set
            {
                if ((this.awz != value))
                {
                    var oldValue = this.Sys_Default_Currency;
                    this.awz = value;
                    var newValue = this.Sys_Default_Currency;
                    OnPropertyChanged(nameof(Sys_Default_Currency), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// This setter is separate from Sys_Default_Currency and has its own field. Changing one
        /// never raises a notice for the other.
        /// </summary>
        public string Sys_Default_Currency2
        {
            get => this.axa;
            set
            {
                if ((this.axa != value))
                {
                    var oldValue = this.Sys_Default_Currency2;
                    this.axa = value;
                    var newValue = this.Sys_Default_Currency2;
                    OnPropertyChanged(nameof(Sys_Default_Currency2), oldValue, newValue);
                }
            }
        }

        public bool NewHWFingerPrinter
        {
            get => this.axb;
            set
            {
                if ((this.axb != value))
                {
                    var oldValue = this.NewHWFingerPrinter;
                    this.axb = value;
                    var newValue = this.NewHWFingerPrinter;
                    OnPropertyChanged(nameof(NewHWFingerPrinter), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// This flag is independent of NewHWFingerPrinter. Each keeps its own field, and setting
        /// one raises no notice for the other.
        /// </summary>
        public bool NewHWFingerPrinterMacAdress
        {
            get => this.axc;
            set
            {
                if ((this.axc != value))
                {
                    var oldValue = this.NewHWFingerPrinterMacAdress;
                    this.axc = value;
                    var newValue = this.NewHWFingerPrinterMacAdress;
                    OnPropertyChanged(nameof(NewHWFingerPrinterMacAdress), oldValue, newValue);
                }
            }
        }

        public bool PayCusDefPayMode3
        {
            get => this.axd;
            set
            {
                if ((this.axd != value))
                {
                    var oldValue = this.PayCusDefPayMode3;
                    this.axd = value;
                    var newValue = this.PayCusDefPayMode3;
                    OnPropertyChanged(nameof(PayCusDefPayMode3), oldValue, newValue);
                }
            }
        }

        public bool EnableEditOrderLogoff
        {
            get => this.axe;
            set
            {
                if ((this.axe != value))
                {
                    var oldValue = this.EnableEditOrderLogoff;
                    this.axe = value;
                    var newValue = this.EnableEditOrderLogoff;
                    OnPropertyChanged(nameof(EnableEditOrderLogoff), oldValue, newValue);
                }
            }
        }

        public bool EnableEditDefaultCustomer
        {
            get => this.axf;
            set
            {
                if ((this.axf != value))
                {
                    var oldValue = this.EnableEditDefaultCustomer;
                    this.axf = value;
                    var newValue = this.EnableEditDefaultCustomer;
                    OnPropertyChanged(nameof(EnableEditDefaultCustomer), oldValue, newValue);
                }
            }
        }

        public bool EnableDefaultCustomerPayDelay
        {
            get => this.axg;
            set
            {
                if ((this.axg != value))
                {
                    var oldValue = this.EnableDefaultCustomerPayDelay;
                    this.axg = value;
                    var newValue = this.EnableDefaultCustomerPayDelay;
                    OnPropertyChanged(nameof(EnableDefaultCustomerPayDelay), oldValue, newValue);
                }
            }
        }

        public bool CheckVer
        {
            get => this.axh;
            set
            {
                if ((this.axh != value))
                {
                    var oldValue = this.CheckVer;
                    this.axh = value;
                    var newValue = this.CheckVer;
                    OnPropertyChanged(nameof(CheckVer), oldValue, newValue);
                }
            }
        }

        public string NOFACTURANAME
        {
            get => this.axi;
            set
            {
                if ((this.axi != value))
                {
                    var oldValue = this.NOFACTURANAME;
                    this.axi = value;
                    var newValue = this.NOFACTURANAME;
                    OnPropertyChanged(nameof(NOFACTURANAME), oldValue, newValue);
                }
            }
        }

        public bool PushNews
        {
            get => this.axj;
            set
            {
                if ((this.axj != value))
                {
                    var oldValue = this.PushNews;
                    this.axj = value;
                    var newValue = this.PushNews;
                    OnPropertyChanged(nameof(PushNews), oldValue, newValue);
                }
            }
        }

        public bool OrdersValeNoDevulveEfectivo
        {
            get => this.axk;
            set
            {
                if ((this.axk != value))
                {
                    var oldValue = this.OrdersValeNoDevulveEfectivo;
                    this.axk = value;
                    var newValue = this.OrdersValeNoDevulveEfectivo;
                    OnPropertyChanged(nameof(OrdersValeNoDevulveEfectivo), oldValue, newValue);
                }
            }
        }

        public bool OrderUseSerialValeNO
        {
            get => this.axl;
            set
            {
                if ((this.axl != value))
                {
                    var oldValue = this.OrderUseSerialValeNO;
                    this.axl = value;
                    var newValue = this.OrderUseSerialValeNO;
                    OnPropertyChanged(nameof(OrderUseSerialValeNO), oldValue, newValue);
                }
            }
        }

        public bool D_historia_AllOrders
        {
            get => this.axm;
            set
            {
                if ((this.axm != value))
                {
                    var oldValue = this.D_historia_AllOrders;
                    this.axm = value;
                    var newValue = this.D_historia_AllOrders;
                    OnPropertyChanged(nameof(D_historia_AllOrders), oldValue, newValue);
                }
            }
        }

        public bool AutoBakRemoteProducts
        {
            get => this.axn;
            set
            {
                if ((this.axn != value))
                {
                    var oldValue = this.AutoBakRemoteProducts;
                    this.axn = value;
                    var newValue = this.AutoBakRemoteProducts;
                    OnPropertyChanged(nameof(AutoBakRemoteProducts), oldValue, newValue);
                }
            }
        }

        public bool OrderPuntoSaveToPreNoIncOthers
        {
            get => this.axo;
            set
            {
                if ((this.axo != value))
                {
                    var oldValue = this.OrderPuntoSaveToPreNoIncOthers;
                    this.axo = value;
                    var newValue = this.OrderPuntoSaveToPreNoIncOthers;
                    OnPropertyChanged(nameof(OrderPuntoSaveToPreNoIncOthers), oldValue, newValue);
                }
            }
        }

        public bool OrderSpeed1
        {
            get => this.axp;
            set
            {
                if ((this.axp != value))
                {
                    var oldValue = this.OrderSpeed1;
                    this.axp = value;
                    var newValue = this.OrderSpeed1;
                    OnPropertyChanged(nameof(OrderSpeed1), oldValue, newValue);
                }
            }
        }

        public bool ShowPListWhen2SameBarcodeInDDNS
        {
            get => this.axq;
            set
            {
                if ((this.axq != value))
                {
                    var oldValue = this.ShowPListWhen2SameBarcodeInDDNS;
                    this.axq = value;
                    var newValue = this.ShowPListWhen2SameBarcodeInDDNS;
                    OnPropertyChanged(nameof(ShowPListWhen2SameBarcodeInDDNS), oldValue, newValue);
                }
            }
        }

        public bool OrderReturnToXX
        {
            get => this.axr;
            set
            {
                if ((this.axr != value))
                {
                    var oldValue = this.OrderReturnToXX;
                    this.axr = value;
                    var newValue = this.OrderReturnToXX;
                    OnPropertyChanged(nameof(OrderReturnToXX), oldValue, newValue);
                }
            }
        }

        public bool CusLogEnable
        {
            get => this.axs;
            set
            {
                if ((this.axs != value))
                {
                    var oldValue = this.CusLogEnable;
                    this.axs = value;
                    var newValue = this.CusLogEnable;
                    OnPropertyChanged(nameof(CusLogEnable), oldValue, newValue);
                }
            }
        }

        public bool CusLogModiDelOldLog
        {
            get => this.axt;
            set
            {
                if ((this.axt != value))
                {
                    var oldValue = this.CusLogModiDelOldLog;
                    this.axt = value;
                    var newValue = this.CusLogModiDelOldLog;
                    OnPropertyChanged(nameof(CusLogModiDelOldLog), oldValue, newValue);
                }
            }
        }

        public bool OrderBigFont
        {
            get => this.axu;
            set
            {
                if ((this.axu != value))
                {
                    var oldValue = this.OrderBigFont;
                    this.axu = value;
                    var newValue = this.OrderBigFont;
                    OnPropertyChanged(nameof(OrderBigFont), oldValue, newValue);
                }
            }
        }

        public bool log_showprosecc
        {
            get => this.axv;
            set
            {
                if ((this.axv != value))
                {
                    var oldValue = this.log_showprosecc;
                    this.axv = value;
                    var newValue = this.log_showprosecc;
                    OnPropertyChanged(nameof(log_showprosecc), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Through System.Text.Json, the attached converter is used whenever this property is
        /// serialized or deserialized. The converter is not involved when the setter is called in
        /// code, so the field and the change notice hold the value exactly as assigned.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpHostName
        {
            // The getter returns the in-memory value. Any transformation the converter applies
            // happens only while reading or writing JSON.
            get => this.axw;
            set
            {
                // The equality check compares the in-memory strings, so deserializing the same
                // stored value again raises no notice.
                if ((this.axw != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpHostName;
                    this.axw = value;
                    var newValue = this.URL_upload_to_web_FtpHostName;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpHostName), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The same converter is attached as on the host name. The property's JSON form is decided
        /// by that converter and not by the default string handling.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpUsername
        {
            get => this.axx;
            set
            {
                if ((this.axx != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpUsername;
                    this.axx = value;
                    var newValue = this.URL_upload_to_web_FtpUsername;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpUsername), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The converter governs only the JSON form. The notice raised below passes both the old
        /// and the new value to every listener, as the code shown here writes them.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpPassword
        {
            get => this.axy;
            set
            {
                if ((this.axy != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpPassword;
                    this.axy = value;
                    var newValue = this.URL_upload_to_web_FtpPassword;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpPassword), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The converter is attached here too. URL_upload_to_web_LocalPath below has no such
        /// attribute and is serialized as a plain string.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpPath
        {
            get => this.axz;
            set
            {
                if ((this.axz != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpPath;
                    this.axz = value;
                    var newValue = this.URL_upload_to_web_FtpPath;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpPath), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Without a converter attribute, this path is read and written with the default
        /// System.Text.Json string handling.
        /// </summary>
        public string URL_upload_to_web_LocalPath
        {
            get => this.aya;
            set
            {
                if ((this.aya != value))
                {
                    var oldValue = this.URL_upload_to_web_LocalPath;
                    this.aya = value;
                    var newValue = this.URL_upload_to_web_LocalPath;
                    OnPropertyChanged(nameof(URL_upload_to_web_LocalPath), oldValue, newValue);
                }
            }
        }

        public bool RemoteSyncNoLoad
        {
            get => this.ayb;
            set
            {
                if ((this.ayb != value))
                {
                    var oldValue = this.RemoteSyncNoLoad;
                    this.ayb = value;
                    var newValue = this.RemoteSyncNoLoad;
                    OnPropertyChanged(nameof(RemoteSyncNoLoad), oldValue, newValue);
                }
            }
        }

        public bool log_showprosecc_q
        {
            get => this.ayc;
            set
            {
                if ((this.ayc != value))
                {
                    var oldValue = this.log_showprosecc_q;
                    this.ayc = value;
                    var newValue = this.log_showprosecc_q;
                    OnPropertyChanged(nameof(log_showprosecc_q), oldValue, newValue);
                }
            }
        }

        public bool URL_upload_to_web_resize
        {
            get => this.ayd;
            set
            {
                if ((this.ayd != value))
                {
                    var oldValue = this.URL_upload_to_web_resize;
                    this.ayd = value;
                    var newValue = this.URL_upload_to_web_resize;
                    OnPropertyChanged(nameof(URL_upload_to_web_resize), oldValue, newValue);
                }
            }
        }
        /// <summary>
        /// The setter does not constrain the value. Zero or negative sizes are stored and notified
        /// like any other number, and 100m and 100.0m compare equal.
        /// </summary>
        public decimal URL_upload_to_web_resize_H
        {
            get => this.aye;
            set
            {
                if ((this.aye != value))
                {
                    var oldValue = this.URL_upload_to_web_resize_H;
                    this.aye = value;
                    var newValue = this.URL_upload_to_web_resize_H;
                    OnPropertyChanged(nameof(URL_upload_to_web_resize_H), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Width is stored independently of height. Changing one raises a notice only for that
        /// property, so a listener that needs both must read the other itself.
        /// </summary>
        public decimal URL_upload_to_web_resize_W
        {
            get => this.ayf;
            set
            {
                if ((this.ayf != value))
                {
                    var oldValue = this.URL_upload_to_web_resize_W;
                    this.ayf = value;
                    var newValue = this.URL_upload_to_web_resize_W;
                    OnPropertyChanged(nameof(URL_upload_to_web_resize_W), oldValue, newValue);
                }
            }
        }

        public bool URL_upload_to_web_ChsName
        {
            get => this.ayg;
            set
            {
                if ((this.ayg != value))
                {
                    var oldValue = this.URL_upload_to_web_ChsName;
                    this.ayg = value;
                    var newValue = this.URL_upload_to_web_ChsName;
                    OnPropertyChanged(nameof(URL_upload_to_web_ChsName), oldValue, newValue);
                }
            }
        }

        public string RemoteSyncWebsite
        {
            get => this.ayh;
            set
            {
                if ((this.ayh != value))
                {
                    var oldValue = this.RemoteSyncWebsite;
                    this.ayh = value;
                    var newValue = this.RemoteSyncWebsite;
                    OnPropertyChanged(nameof(RemoteSyncWebsite), oldValue, newValue);
                }
            }
        }

        public bool OrderListShowPcName
        {
            get => this.ayi;
            set
            {
                if ((this.ayi != value))
                {
                    var oldValue = this.OrderListShowPcName;
                    this.ayi = value;
                    var newValue = this.OrderListShowPcName;
                    OnPropertyChanged(nameof(OrderListShowPcName), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A decimal step is stored as given, with no lower bound, so zero or negative values are
        /// accepted. Equal values in a different scale, such as 1m and 1.00m, raise no notice.
        /// </summary>
        public decimal ProgressBarStep
        {
            get => this.ayj;
            set
            {
                if ((this.ayj != value))
                {
                    var oldValue = this.ProgressBarStep;
                    this.ayj = value;
                    var newValue = this.ProgressBarStep;
                    OnPropertyChanged(nameof(ProgressBarStep), oldValue, newValue);
                }
            }
        }

        public bool OrderReportSplitOthers
        {
            get => this.ayk;
            set
            {
                if ((this.ayk != value))
                {
                    var oldValue = this.OrderReportSplitOthers;
                    this.ayk = value;
                    var newValue = this.OrderReportSplitOthers;
                    OnPropertyChanged(nameof(OrderReportSplitOthers), oldValue, newValue);
                }
            }
        }

        public bool orders_PicCol_show
        {
            get => this.ayl;
            set
            {
                if ((this.ayl != value))
                {
                    var oldValue = this.orders_PicCol_show;
                    this.ayl = value;
                    var newValue = this.orders_PicCol_show;
                    OnPropertyChanged(nameof(orders_PicCol_show), oldValue, newValue);
                }
            }
        }

        public bool OrderPuntoDecimal
        {
            get => this.aym;
            set
            {
                if ((this.aym != value))
                {
                    var oldValue = this.OrderPuntoDecimal;
                    this.aym = value;
                    var newValue = this.OrderPuntoDecimal;
                    OnPropertyChanged(nameof(OrderPuntoDecimal), oldValue, newValue);
                }
            }
        }

        public bool remoteStockFiterByPID
        {
            get => this.ayn;
            set
            {
                if ((this.ayn != value))
                {
                    var oldValue = this.remoteStockFiterByPID;
                    this.ayn = value;
                    var newValue = this.remoteStockFiterByPID;
                    OnPropertyChanged(nameof(remoteStockFiterByPID), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The setter does not validate the int. Zero, negative numbers and int.MaxValue are all
        /// stored and notified.
        /// </summary>
        public int StartingTimeOut
        {
            get => this.ayo;
            set
            {
                // Any numeric difference notifies. Setting the same timeout twice raises a notice
                // only the first time.
                if ((this.ayo != value))
                {
                    var oldValue = this.StartingTimeOut;
                    this.ayo = value;
                    var newValue = this.StartingTimeOut;
                    OnPropertyChanged(nameof(StartingTimeOut), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// This flag is stored separately from StartingTimeOut. Toggling it does not change or
        /// re-notify the timeout value, and changing the timeout does not touch this flag.
        /// </summary>
        public bool StartingTimeOutEnable
        {
            get => this.ayp;
            set
            {
                if ((this.ayp != value))
                {
                    var oldValue = this.StartingTimeOutEnable;
                    this.ayp = value;
                    var newValue = this.StartingTimeOutEnable;
                    OnPropertyChanged(nameof(StartingTimeOutEnable), oldValue, newValue);
                }
            }
        }
    }
}
