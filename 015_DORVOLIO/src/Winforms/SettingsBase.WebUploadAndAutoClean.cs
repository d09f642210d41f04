/*
 * Holds a long run of application settings as public properties on the partial SettingsBase class.
 * Each property is backed by a private field and raises a change notification through
 * OnPropertyChanged only when an assignment alters the stored value. Every setter follows the same
 * order: compare the incoming value with the field, read the old value through the getter, write
 * the field, read the new value through the getter, then pass the property name and both values to
 * OnPropertyChanged. The values are bools, decimals, ints, strings and one DateTime, and no setter
 * validates, clamps or trims what it receives. Four string properties carry a JsonConverter
 * attribute naming CryptAESJsonConverter, so System.Text.Json routes their serialized form through
 * that converter.
 */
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
        /// Boolean setting kept in _OrderPIC2010_Bulto2. The getter returns the field directly and
        /// has no side effects, so reading it never triggers a notification.
        /// </summary>
        public bool OrderPIC2010_Bulto2
        {
            get => this._OrderPIC2010_Bulto2;
            set
            {
                // The inequality guard makes repeated assignments silent. Setting true while the
                // field already holds true skips everything below, so there is one notification
                // per real change, not one per assignment.
                if ((this._OrderPIC2010_Bulto2 != value))
                {
                    // The old value must be captured before the field is written. Reading it after
                    // the write would make oldValue and newValue identical, and the notification
                    // would lose the previous state.
                    var oldValue = this.OrderPIC2010_Bulto2;
                    // The field is written before OnPropertyChanged runs, so anything that reads
                    // OrderPIC2010_Bulto2 during the notification already sees the new value.
                    this._OrderPIC2010_Bulto2 = value;
                    // Reading back through the getter, rather than using value, ties the reported
                    // value to what the property actually returns. With this plain getter the two
                    // are the same.
                    var newValue = this.OrderPIC2010_Bulto2;
                    // nameof keeps the reported name in step with the property if it is renamed. A
                    // switch from false to true calls OnPropertyChanged("OrderPIC2010_Bulto2",
                    // false, true).
                    OnPropertyChanged(nameof(OrderPIC2010_Bulto2), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderA4_NoSort with the same guarded setter. A bool has two states, so any
        /// assignment that passes the guard is a flip, and the old value reported is always the
        /// opposite of the new one.
        /// </summary>
        public bool OrderA4_NoSort
        {
            get => this._OrderA4_NoSort;
            set
            {
                if ((this._OrderA4_NoSort != value))
                {
                    var oldValue = this.OrderA4_NoSort;
                    this._OrderA4_NoSort = value;
                    var newValue = this.OrderA4_NoSort;
                    OnPropertyChanged(nameof(OrderA4_NoSort), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderUseAllDto. Assigning false, then true, then true again produces two
        /// notifications, one per flip; the third assignment matches the field and is dropped by
        /// the guard.
        /// </summary>
        public bool OrderUseAllDto
        {
            get => this._OrderUseAllDto;
            set
            {
                if ((this._OrderUseAllDto != value))
                {
                    var oldValue = this.OrderUseAllDto;
                    this._OrderUseAllDto = value;
                    var newValue = this.OrderUseAllDto;
                    OnPropertyChanged(nameof(OrderUseAllDto), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Decimal in _OrderAllDtoPersent, accepted without any range check, so negative values or
        /// values above 100 are stored as given.
        /// </summary>
        public decimal OrderAllDtoPersent
        {
            get => this._OrderAllDtoPersent;
            set
            {
                // Decimal equality ignores scale. With 5m stored, assigning 5.00m compares equal,
                // so the field keeps 5m with its original scale and nothing is reported; 5m to
                // 5.5m does notify.
                if ((this._OrderAllDtoPersent != value))
                {
                    var oldValue = this.OrderAllDtoPersent;
                    this._OrderAllDtoPersent = value;
                    var newValue = this.OrderAllDtoPersent;
                    OnPropertyChanged(nameof(OrderAllDtoPersent), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _AutoCleanAlbaran. Its setter touches only its own field, so changing it neither
        /// updates nor notifies for AutoCleanAlbaranDIA or AutoCleanDate.
        /// </summary>
        public bool AutoCleanAlbaran
        {
            get => this._AutoCleanAlbaran;
            set
            {
                if ((this._AutoCleanAlbaran != value))
                {
                    var oldValue = this.AutoCleanAlbaran;
                    this._AutoCleanAlbaran = value;
                    var newValue = this.AutoCleanAlbaran;
                    OnPropertyChanged(nameof(AutoCleanAlbaran), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Decimal in _AutoCleanAlbaranDIA with no clamping: zero, negative and fractional values
        /// such as 2.5m are kept as assigned. A move from 30m to 31m reports old 30 and new 31.
        /// </summary>
        public decimal AutoCleanAlbaranDIA
        {
            get => this._AutoCleanAlbaranDIA;
            set
            {
                if ((this._AutoCleanAlbaranDIA != value))
                {
                    var oldValue = this.AutoCleanAlbaranDIA;
                    this._AutoCleanAlbaranDIA = value;
                    var newValue = this.AutoCleanAlbaranDIA;
                    OnPropertyChanged(nameof(AutoCleanAlbaranDIA), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// DateTime stored in _AutoCleanDate and returned as is, with no conversion to local or UTC
        /// time in either accessor.
        /// </summary>
        public System.DateTime AutoCleanDate
        {
            get => this._AutoCleanDate;
            set
            {
                // DateTime inequality compares ticks only and ignores Kind. A Utc value with the
                // same ticks as a stored Local one counts as unchanged, so the field keeps its old
                // Kind. A difference of a single tick, such as leftover milliseconds, does count
                // as a change.
                if ((this._AutoCleanDate != value))
                {
                    var oldValue = this.AutoCleanDate;
                    this._AutoCleanDate = value;
                    var newValue = this.AutoCleanDate;
                    OnPropertyChanged(nameof(AutoCleanDate), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// String setting whose value lives in the field awg. OnPropertyChanged is still given the
        /// property name bakupServer, not the field name.
        /// </summary>
        public string bakupServer
        {
            get => this.awg;
            set
            {
                // String inequality is ordinal and case-sensitive, and null is not equal to the
                // empty string. Going from null to "" notifies, and so does a change of letter
                // case alone.
                if ((this.awg != value))
                {
                    var oldValue = this.bakupServer;
                    this.awg = value;
                    var newValue = this.bakupServer;
                    OnPropertyChanged(nameof(bakupServer), oldValue, newValue);
                }
            }
        }
        /// <summary>
        /// Flag in _PurchaseDirectPriceFormBuy. The field is written before OnPropertyChanged runs,
        /// so if that call throws, the new value stays stored even though the notification did not
        /// complete.
        /// </summary>
        public bool PurchaseDirectPriceFormBuy
        {
            get => this._PurchaseDirectPriceFormBuy;
            set
            {
                if ((this._PurchaseDirectPriceFormBuy != value))
                {
                    var oldValue = this.PurchaseDirectPriceFormBuy;
                    this._PurchaseDirectPriceFormBuy = value;
                    var newValue = this.PurchaseDirectPriceFormBuy;
                    OnPropertyChanged(nameof(PurchaseDirectPriceFormBuy), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _RemoteSyncCategories, independent of RemoteSyncStock, RemoteSyncPC and
        /// RemoteSyncNoLoad. Each has its own field and setter, and none of these setters reads or
        /// writes another.
        /// </summary>
        public bool RemoteSyncCategories
        {
            get => this._RemoteSyncCategories;
            set
            {
                if ((this._RemoteSyncCategories != value))
                {
                    var oldValue = this.RemoteSyncCategories;
                    this._RemoteSyncCategories = value;
                    var newValue = this.RemoteSyncCategories;
                    OnPropertyChanged(nameof(RemoteSyncCategories), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _ReportA4_withLogo. If code run from OnPropertyChanged assigns this property
        /// again with a different value, the setter runs nested inside the first call, and its
        /// notification finishes before the outer one returns.
        /// </summary>
        public bool ReportA4_withLogo
        {
            get => this._ReportA4_withLogo;
            set
            {
                if ((this._ReportA4_withLogo != value))
                {
                    var oldValue = this.ReportA4_withLogo;
                    this._ReportA4_withLogo = value;
                    var newValue = this.ReportA4_withLogo;
                    OnPropertyChanged(nameof(ReportA4_withLogo), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _A4_format2011. The nameof argument is checked at compile time, so renaming the
        /// property keeps the reported name correct, where a string literal would silently drift.
        /// </summary>
        public bool A4_format2011
        {
            get => this._A4_format2011;
            set
            {
                if ((this._A4_format2011 != value))
                {
                    var oldValue = this.A4_format2011;
                    this._A4_format2011 = value;
                    var newValue = this.A4_format2011;
                    OnPropertyChanged(nameof(A4_format2011), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderPeditoCONiva. Without a naming policy in the serializer options,
        /// System.Text.Json writes and matches this property under its exact identifier, mixed case
        /// included.
        /// </summary>
        public bool OrderPeditoCONiva
        {
            get => this._OrderPeditoCONiva;
            set
            {
                if ((this._OrderPeditoCONiva != value))
                {
                    var oldValue = this.OrderPeditoCONiva;
                    this._OrderPeditoCONiva = value;
                    var newValue = this.OrderPeditoCONiva;
                    OnPropertyChanged(nameof(OrderPeditoCONiva), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _SysLog_AutoRefresh. The setter stores the bool and reports it, and performs no
        /// other work.
        /// </summary>
        public bool SysLog_AutoRefresh
        {
            get => this._SysLog_AutoRefresh;
            set
            {
                if ((this._SysLog_AutoRefresh != value))
                {
                    var oldValue = this.SysLog_AutoRefresh;
                    this._SysLog_AutoRefresh = value;
                    var newValue = this.SysLog_AutoRefresh;
                    OnPropertyChanged(nameof(SysLog_AutoRefresh), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _orders_Remark_show. The identifier starts with a lower-case letter and nameof
        /// passes it unchanged, so code comparing the reported name must match "orders_Remark_show"
        /// exactly.
        /// </summary>
        public bool orders_Remark_show
        {
            get => this._orders_Remark_show;
            set
            {
                if ((this._orders_Remark_show != value))
                {
                    var oldValue = this.orders_Remark_show;
                    this._orders_Remark_show = value;
                    var newValue = this.orders_Remark_show;
                    OnPropertyChanged(nameof(orders_Remark_show), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _orders_print_perdito_show, set and reported the same way as orders_Remark_show.
        /// The two are stored separately, so one can be true while the other is false.
        /// </summary>
        public bool orders_print_perdito_show
        {
            get => this._orders_print_perdito_show;
            set
            {
                if ((this._orders_print_perdito_show != value))
                {
                    var oldValue = this.orders_print_perdito_show;
                    this._orders_print_perdito_show = value;
                    var newValue = this.orders_print_perdito_show;
                    OnPropertyChanged(nameof(orders_print_perdito_show), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _ImpVale_No01. Only a real flip calls OnPropertyChanged, so writing the same
        /// value back on every refresh causes no extra notifications.
        /// </summary>
        public bool ImpVale_No01
        {
            get => this._ImpVale_No01;
            set
            {
                if ((this._ImpVale_No01 != value))
                {
                    var oldValue = this.ImpVale_No01;
                    this._ImpVale_No01 = value;
                    var newValue = this.ImpVale_No01;
                    OnPropertyChanged(nameof(ImpVale_No01), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _CusPay_TodayNoCalc. Both oldValue and newValue are taken from the getter, so
        /// they reach OnPropertyChanged typed as bool.
        /// </summary>
        public bool CusPay_TodayNoCalc
        {
            get => this._CusPay_TodayNoCalc;
            set
            {
                if ((this._CusPay_TodayNoCalc != value))
                {
                    var oldValue = this.CusPay_TodayNoCalc;
                    this._CusPay_TodayNoCalc = value;
                    var newValue = this.CusPay_TodayNoCalc;
                    OnPropertyChanged(nameof(CusPay_TodayNoCalc), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _Order2010PIC_showPrice2, separate from Order2010PIC_showNaviBar. The two share
        /// a name prefix but no storage, and setting one never changes the other.
        /// </summary>
        public bool Order2010PIC_showPrice2
        {
            get => this._Order2010PIC_showPrice2;
            set
            {
                if ((this._Order2010PIC_showPrice2 != value))
                {
                    var oldValue = this.Order2010PIC_showPrice2;
                    this._Order2010PIC_showPrice2 = value;
                    var newValue = this.Order2010PIC_showPrice2;
                    OnPropertyChanged(nameof(Order2010PIC_showPrice2), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _ProductSelectedNoClose. Assigning the value the field already holds returns at
        /// once, leaving the field untouched and OnPropertyChanged uncalled.
        /// </summary>
        public bool ProductSelectedNoClose
        {
            get => this._ProductSelectedNoClose;
            set
            {
                if ((this._ProductSelectedNoClose != value))
                {
                    var oldValue = this.ProductSelectedNoClose;
                    this._ProductSelectedNoClose = value;
                    var newValue = this.ProductSelectedNoClose;
                    OnPropertyChanged(nameof(ProductSelectedNoClose), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _Order2010PIC_showNaviBar. Like every bool here it is a plain bool rather than
        /// bool?, so there is no null or third state to compare.
        /// </summary>
        public bool Order2010PIC_showNaviBar
        {
            get => this._Order2010PIC_showNaviBar;
            set
            {
                if ((this._Order2010PIC_showNaviBar != value))
                {
                    var oldValue = this.Order2010PIC_showNaviBar;
                    this._Order2010PIC_showNaviBar = value;
                    var newValue = this.Order2010PIC_showNaviBar;
                    OnPropertyChanged(nameof(Order2010PIC_showNaviBar), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderReportShowValeCanTotal. Switching it from on to off reports
        /// ("OrderReportShowValeCanTotal", true, false), with the old value before the new.
        /// </summary>
        public bool OrderReportShowValeCanTotal
        {
            get => this._OrderReportShowValeCanTotal;
            set
            {
                if ((this._OrderReportShowValeCanTotal != value))
                {
                    var oldValue = this.OrderReportShowValeCanTotal;
                    this._OrderReportShowValeCanTotal = value;
                    var newValue = this.OrderReportShowValeCanTotal;
                    OnPropertyChanged(nameof(OrderReportShowValeCanTotal), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _RemoteSyncStock. Turning it on does not touch remoteStockFiterByPID, which
        /// keeps its own field and notification.
        /// </summary>
        public bool RemoteSyncStock
        {
            get => this._RemoteSyncStock;
            set
            {
                if ((this._RemoteSyncStock != value))
                {
                    var oldValue = this.RemoteSyncStock;
                    this._RemoteSyncStock = value;
                    var newValue = this.RemoteSyncStock;
                    OnPropertyChanged(nameof(RemoteSyncStock), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _RemoteSyncPC, guarded like the rest. A change is detected against the field's
        /// value at the moment of assignment, not against the last reported value.
        /// </summary>
        public bool RemoteSyncPC
        {
            get => this._RemoteSyncPC;
            set
            {
                if ((this._RemoteSyncPC != value))
                {
                    var oldValue = this.RemoteSyncPC;
                    this._RemoteSyncPC = value;
                    var newValue = this.RemoteSyncPC;
                    OnPropertyChanged(nameof(RemoteSyncPC), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Integer in _ProductExportFormat with no check against a set of known values: any int,
        /// including negatives or int.MaxValue, is stored. 2 to 3 notifies with old 2 and new 3; 3
        /// to 3 does nothing.
        /// </summary>
        public int ProductExportFormat
        {
            get => this._ProductExportFormat;
            set
            {
                if ((this._ProductExportFormat != value))
                {
                    var oldValue = this.ProductExportFormat;
                    this._ProductExportFormat = value;
                    var newValue = this.ProductExportFormat;
                    OnPropertyChanged(nameof(ProductExportFormat), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _BarCodeUseP1andP2. As a non-nullable bool it cannot be left undecided, and the
        /// setter has no branch beyond the change check.
        /// </summary>
        public bool BarCodeUseP1andP2
        {
            get => this._BarCodeUseP1andP2;
            set
            {
                if ((this._BarCodeUseP1andP2 != value))
                {
                    var oldValue = this.BarCodeUseP1andP2;
                    this._BarCodeUseP1andP2 = value;
                    var newValue = this.BarCodeUseP1andP2;
                    OnPropertyChanged(nameof(BarCodeUseP1andP2), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// String in _Sys_Default_Currency, stored verbatim with no trimming, case folding or
        /// format check. "EUR" and "EUR " are different values, and switching between them
        /// notifies.
        /// </summary>
        public string Sys_Default_Currency
        {
            get => this._Sys_Default_Currency;
            set
            {
                if ((this._Sys_Default_Currency != value))
                {
                    var oldValue = this.Sys_Default_Currency;
                    this._Sys_Default_Currency = value;
                    var newValue = this.Sys_Default_Currency;
                    OnPropertyChanged(nameof(Sys_Default_Currency), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// String in _Sys_Default_Currency2, independent of Sys_Default_Currency. Nothing stops
        /// both holding the same text, and a change to one never reports for the other.
        /// </summary>
        public string Sys_Default_Currency2
        {
            get => this._Sys_Default_Currency2;
            set
            {
                if ((this._Sys_Default_Currency2 != value))
                {
                    var oldValue = this.Sys_Default_Currency2;
                    this._Sys_Default_Currency2 = value;
                    var newValue = this.Sys_Default_Currency2;
                    OnPropertyChanged(nameof(Sys_Default_Currency2), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _NewHWFingerPrinter, with its own field separate from
        /// NewHWFingerPrinterMacAdress; the two can be set in either order.
        /// </summary>
        public bool NewHWFingerPrinter
        {
            get => this._NewHWFingerPrinter;
            set
            {
                if ((this._NewHWFingerPrinter != value))
                {
                    var oldValue = this.NewHWFingerPrinter;
                    this._NewHWFingerPrinter = value;
                    var newValue = this.NewHWFingerPrinter;
                    OnPropertyChanged(nameof(NewHWFingerPrinter), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _NewHWFingerPrinterMacAdress. The type is bool, so only true or false is stored
        /// under this name.
        /// </summary>
        public bool NewHWFingerPrinterMacAdress
        {
            get => this._NewHWFingerPrinterMacAdress;
            set
            {
                if ((this._NewHWFingerPrinterMacAdress != value))
                {
                    var oldValue = this.NewHWFingerPrinterMacAdress;
                    this._NewHWFingerPrinterMacAdress = value;
                    var newValue = this.NewHWFingerPrinterMacAdress;
                    OnPropertyChanged(nameof(NewHWFingerPrinterMacAdress), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _PayCusDefPayMode3. A change from true to false reports oldValue true and
        /// newValue false.
        /// </summary>
        public bool PayCusDefPayMode3
        {
            get => this._PayCusDefPayMode3;
            set
            {
                if ((this._PayCusDefPayMode3 != value))
                {
                    var oldValue = this.PayCusDefPayMode3;
                    this._PayCusDefPayMode3 = value;
                    var newValue = this.PayCusDefPayMode3;
                    OnPropertyChanged(nameof(PayCusDefPayMode3), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _EnableEditOrderLogoff. Setting it changes only the stored state and emits the
        /// notification; any further effect comes from code that reads the property or reacts to
        /// the notification.
        /// </summary>
        public bool EnableEditOrderLogoff
        {
            get => this._EnableEditOrderLogoff;
            set
            {
                if ((this._EnableEditOrderLogoff != value))
                {
                    var oldValue = this.EnableEditOrderLogoff;
                    this._EnableEditOrderLogoff = value;
                    var newValue = this.EnableEditOrderLogoff;
                    OnPropertyChanged(nameof(EnableEditOrderLogoff), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _EnableEditDefaultCustomer, independent of EnableDefaultCustomerPayDelay. The
        /// two setters share nothing beyond the OnPropertyChanged call.
        /// </summary>
        public bool EnableEditDefaultCustomer
        {
            get => this._EnableEditDefaultCustomer;
            set
            {
                if ((this._EnableEditDefaultCustomer != value))
                {
                    var oldValue = this.EnableEditDefaultCustomer;
                    this._EnableEditDefaultCustomer = value;
                    var newValue = this.EnableEditDefaultCustomer;
                    OnPropertyChanged(nameof(EnableEditDefaultCustomer), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _EnableDefaultCustomerPayDelay. When it is toggled from false to true,
        /// OnPropertyChanged receives false as the old value and true as the new.
        /// </summary>
        public bool EnableDefaultCustomerPayDelay
        {
            get => this._EnableDefaultCustomerPayDelay;
            set
            {
                if ((this._EnableDefaultCustomerPayDelay != value))
                {
                    var oldValue = this.EnableDefaultCustomerPayDelay;
                    this._EnableDefaultCustomerPayDelay = value;
                    var newValue = this.EnableDefaultCustomerPayDelay;
                    OnPropertyChanged(nameof(EnableDefaultCustomerPayDelay), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _CheckVer. The notification carries the name "CheckVer" from nameof, which is
        /// also the JSON name the serializer uses when no naming policy is configured.
        /// </summary>
        public bool CheckVer
        {
            get => this._CheckVer;
            set
            {
                if ((this._CheckVer != value))
                {
                    var oldValue = this.CheckVer;
                    this._CheckVer = value;
                    var newValue = this.CheckVer;
                    OnPropertyChanged(nameof(CheckVer), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// String in _NOFACTURANAME with no length limit or trimming. Empty and null are both
        /// accepted, and they are distinct values for the change check.
        /// </summary>
        public string NOFACTURANAME
        {
            get => this._NOFACTURANAME;
            set
            {
                if ((this._NOFACTURANAME != value))
                {
                    var oldValue = this.NOFACTURANAME;
                    this._NOFACTURANAME = value;
                    var newValue = this.NOFACTURANAME;
                    OnPropertyChanged(nameof(NOFACTURANAME), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _PushNews. The getter is an expression body over the field, so repeated reads
        /// are cheap and never raise anything.
        /// </summary>
        public bool PushNews
        {
            get => this._PushNews;
            set
            {
                if ((this._PushNews != value))
                {
                    var oldValue = this.PushNews;
                    this._PushNews = value;
                    var newValue = this.PushNews;
                    OnPropertyChanged(nameof(PushNews), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrdersValeNoDevulveEfectivo. A change from true to false is reported with its
        /// old true value, so a receiver can tell the direction of the flip.
        /// </summary>
        public bool OrdersValeNoDevulveEfectivo
        {
            get => this._OrdersValeNoDevulveEfectivo;
            set
            {
                if ((this._OrdersValeNoDevulveEfectivo != value))
                {
                    var oldValue = this.OrdersValeNoDevulveEfectivo;
                    this._OrdersValeNoDevulveEfectivo = value;
                    var newValue = this.OrdersValeNoDevulveEfectivo;
                    OnPropertyChanged(nameof(OrdersValeNoDevulveEfectivo), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderUseSerialValeNO. Assigning the same value repeatedly, for example on every
        /// save, yields at most one notification per real change.
        /// </summary>
        public bool OrderUseSerialValeNO
        {
            get => this._OrderUseSerialValeNO;
            set
            {
                if ((this._OrderUseSerialValeNO != value))
                {
                    var oldValue = this.OrderUseSerialValeNO;
                    this._OrderUseSerialValeNO = value;
                    var newValue = this.OrderUseSerialValeNO;
                    OnPropertyChanged(nameof(OrderUseSerialValeNO), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _D_historia_AllOrders. nameof yields the identifier with its D_ prefix and
        /// underscore exactly as declared.
        /// </summary>
        public bool D_historia_AllOrders
        {
            get => this._D_historia_AllOrders;
            set
            {
                if ((this._D_historia_AllOrders != value))
                {
                    var oldValue = this.D_historia_AllOrders;
                    this._D_historia_AllOrders = value;
                    var newValue = this.D_historia_AllOrders;
                    OnPropertyChanged(nameof(D_historia_AllOrders), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _AutoBakRemoteProducts, with no link to bakupServer. Turning it on while
        /// bakupServer is null or empty is accepted here.
        /// </summary>
        public bool AutoBakRemoteProducts
        {
            get => this._AutoBakRemoteProducts;
            set
            {
                if ((this._AutoBakRemoteProducts != value))
                {
                    var oldValue = this.AutoBakRemoteProducts;
                    this._AutoBakRemoteProducts = value;
                    var newValue = this.AutoBakRemoteProducts;
                    OnPropertyChanged(nameof(AutoBakRemoteProducts), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderPuntoSaveToPreNoIncOthers, separate from OrderPuntoDecimal; the shared
        /// prefix implies no shared storage.
        /// </summary>
        public bool OrderPuntoSaveToPreNoIncOthers
        {
            get => this._OrderPuntoSaveToPreNoIncOthers;
            set
            {
                if ((this._OrderPuntoSaveToPreNoIncOthers != value))
                {
                    var oldValue = this.OrderPuntoSaveToPreNoIncOthers;
                    this._OrderPuntoSaveToPreNoIncOthers = value;
                    var newValue = this.OrderPuntoSaveToPreNoIncOthers;
                    OnPropertyChanged(nameof(OrderPuntoSaveToPreNoIncOthers), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderSpeed1. Its getter and setter follow the shared pattern exactly, with no
        /// extra logic.
        /// </summary>
        public bool OrderSpeed1
        {
            get => this._OrderSpeed1;
            set
            {
                if ((this._OrderSpeed1 != value))
                {
                    var oldValue = this.OrderSpeed1;
                    this._OrderSpeed1 = value;
                    var newValue = this.OrderSpeed1;
                    OnPropertyChanged(nameof(OrderSpeed1), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _ShowPListWhen2SameBarcodeInDDNS. The setter only records the choice and does no
        /// lookup work.
        /// </summary>
        public bool ShowPListWhen2SameBarcodeInDDNS
        {
            get => this._ShowPListWhen2SameBarcodeInDDNS;
            set
            {
                if ((this._ShowPListWhen2SameBarcodeInDDNS != value))
                {
                    var oldValue = this.ShowPListWhen2SameBarcodeInDDNS;
                    this._ShowPListWhen2SameBarcodeInDDNS = value;
                    var newValue = this.ShowPListWhen2SameBarcodeInDDNS;
                    OnPropertyChanged(nameof(ShowPListWhen2SameBarcodeInDDNS), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderReturnToXX. The identifier is passed as is to OnPropertyChanged.
        /// </summary>
        public bool OrderReturnToXX
        {
            get => this._OrderReturnToXX;
            set
            {
                if ((this._OrderReturnToXX != value))
                {
                    var oldValue = this.OrderReturnToXX;
                    this._OrderReturnToXX = value;
                    var newValue = this.OrderReturnToXX;
                    OnPropertyChanged(nameof(OrderReturnToXX), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _CusLogEnable, independent of CusLogModiDelOldLog. With this false the other
        /// flag can still be true, since no setter here enforces a dependency between them.
        /// </summary>
        public bool CusLogEnable
        {
            get => this._CusLogEnable;
            set
            {
                if ((this._CusLogEnable != value))
                {
                    var oldValue = this.CusLogEnable;
                    this._CusLogEnable = value;
                    var newValue = this.CusLogEnable;
                    OnPropertyChanged(nameof(CusLogEnable), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _CusLogModiDelOldLog. Setting it has no immediate effect beyond storing and
        /// reporting it.
        /// </summary>
        public bool CusLogModiDelOldLog
        {
            get => this._CusLogModiDelOldLog;
            set
            {
                if ((this._CusLogModiDelOldLog != value))
                {
                    var oldValue = this.CusLogModiDelOldLog;
                    this._CusLogModiDelOldLog = value;
                    var newValue = this.CusLogModiDelOldLog;
                    OnPropertyChanged(nameof(CusLogModiDelOldLog), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderBigFont, stored as a plain bool with no accompanying size value in this
        /// setter.
        /// </summary>
        public bool OrderBigFont
        {
            get => this._OrderBigFont;
            set
            {
                if ((this._OrderBigFont != value))
                {
                    var oldValue = this.OrderBigFont;
                    this._OrderBigFont = value;
                    var newValue = this.OrderBigFont;
                    OnPropertyChanged(nameof(OrderBigFont), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _log_showprosecc, distinct from log_showprosecc_q. Both start lower-case, and
        /// each reports under its own exact name.
        /// </summary>
        public bool log_showprosecc
        {
            get => this._log_showprosecc;
            set
            {
                if ((this._log_showprosecc != value))
                {
                    var oldValue = this.log_showprosecc;
                    this._log_showprosecc = value;
                    var newValue = this.log_showprosecc;
                    OnPropertyChanged(nameof(log_showprosecc), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The attribute makes System.Text.Json serialize and deserialize this property through
        /// CryptAESJsonConverter instead of the built-in string handling. The getter and setter
        /// still work on the in-memory value in _URL_upload_to_web_FtpHostName and are not affected
        /// by the converter.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpHostName
        {
            get => this._URL_upload_to_web_FtpHostName;
            set
            {
                // When System.Text.Json fills this property, the value produced by the converter
                // is assigned through this setter. A loaded value that differs from the field's
                // current one therefore raises a notification, just like an edit.
                if ((this._URL_upload_to_web_FtpHostName != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpHostName;
                    this._URL_upload_to_web_FtpHostName = value;
                    var newValue = this.URL_upload_to_web_FtpHostName;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpHostName), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Same converter arrangement as URL_upload_to_web_FtpHostName, for the value in
        /// _URL_upload_to_web_FtpUsername. The converter changes only the JSON form, so the
        /// comparison here uses the in-memory string.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpUsername
        {
            get => this._URL_upload_to_web_FtpUsername;
            set
            {
                if ((this._URL_upload_to_web_FtpUsername != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpUsername;
                    this._URL_upload_to_web_FtpUsername = value;
                    var newValue = this.URL_upload_to_web_FtpUsername;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpUsername), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The value in _URL_upload_to_web_FtpPassword passes through CryptAESJsonConverter only
        /// when serialized. In memory and in the OnPropertyChanged call, oldValue and newValue are
        /// the strings as held by the field.
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_FtpPassword
        {
            get => this._URL_upload_to_web_FtpPassword;
            set
            {
                if ((this._URL_upload_to_web_FtpPassword != value))
                {
                    var oldValue = this.URL_upload_to_web_FtpPassword;
                    this._URL_upload_to_web_FtpPassword = value;
                    var newValue = this.URL_upload_to_web_FtpPassword;
                    OnPropertyChanged(nameof(URL_upload_to_web_FtpPassword), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Converter-backed string whose storage is the field axz. Serialization goes through
        /// CryptAESJsonConverter, while change reporting uses the name URL_upload_to_web_FtpPath.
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
        /// String stored in the field aya. Unlike the four properties above, it carries no
        /// JsonConverter attribute, so the serializer's ordinary string handling writes it.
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

        /// <summary>
        /// Flag in _RemoteSyncNoLoad. It is a bool with its own field and is set without looking at
        /// RemoteSyncWebsite.
        /// </summary>
        public bool RemoteSyncNoLoad
        {
            get => this._RemoteSyncNoLoad;
            set
            {
                if ((this._RemoteSyncNoLoad != value))
                {
                    var oldValue = this.RemoteSyncNoLoad;
                    this._RemoteSyncNoLoad = value;
                    var newValue = this.RemoteSyncNoLoad;
                    OnPropertyChanged(nameof(RemoteSyncNoLoad), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _log_showprosecc_q. Setting it leaves log_showprosecc unchanged, and the reverse
        /// holds too.
        /// </summary>
        public bool log_showprosecc_q
        {
            get => this._log_showprosecc_q;
            set
            {
                if ((this._log_showprosecc_q != value))
                {
                    var oldValue = this.log_showprosecc_q;
                    this._log_showprosecc_q = value;
                    var newValue = this.log_showprosecc_q;
                    OnPropertyChanged(nameof(log_showprosecc_q), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _URL_upload_to_web_resize, not tied to URL_upload_to_web_resize_H or _W. Turning
        /// it off keeps their stored values, and turning it on does not check that they are
        /// positive.
        /// </summary>
        public bool URL_upload_to_web_resize
        {
            get => this._URL_upload_to_web_resize;
            set
            {
                if ((this._URL_upload_to_web_resize != value))
                {
                    var oldValue = this.URL_upload_to_web_resize;
                    this._URL_upload_to_web_resize = value;
                    var newValue = this.URL_upload_to_web_resize;
                    OnPropertyChanged(nameof(URL_upload_to_web_resize), oldValue, newValue);
                }
            }
        }
        /// <summary>
        /// Decimal in _URL_upload_to_web_resize_H, stored as given, including 0 or negative
        /// numbers. 600m to 600.0m is treated as no change, because decimal equality ignores
        /// trailing zeros.
        /// </summary>
        public decimal URL_upload_to_web_resize_H
        {
            get => this._URL_upload_to_web_resize_H;
            set
            {
                if ((this._URL_upload_to_web_resize_H != value))
                {
                    var oldValue = this.URL_upload_to_web_resize_H;
                    this._URL_upload_to_web_resize_H = value;
                    var newValue = this.URL_upload_to_web_resize_H;
                    OnPropertyChanged(nameof(URL_upload_to_web_resize_H), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Decimal in _URL_upload_to_web_resize_W, set independently of the _H value. No ratio
        /// between the two is kept, so changing this one leaves the other untouched and notifies
        /// only for this name.
        /// </summary>
        public decimal URL_upload_to_web_resize_W
        {
            get => this._URL_upload_to_web_resize_W;
            set
            {
                if ((this._URL_upload_to_web_resize_W != value))
                {
                    var oldValue = this.URL_upload_to_web_resize_W;
                    this._URL_upload_to_web_resize_W = value;
                    var newValue = this.URL_upload_to_web_resize_W;
                    OnPropertyChanged(nameof(URL_upload_to_web_resize_W), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _URL_upload_to_web_ChsName. It has no converter attribute, so it serializes
        /// under the serializer's ordinary bool handling.
        /// </summary>
        public bool URL_upload_to_web_ChsName
        {
            get => this._URL_upload_to_web_ChsName;
            set
            {
                if ((this._URL_upload_to_web_ChsName != value))
                {
                    var oldValue = this.URL_upload_to_web_ChsName;
                    this._URL_upload_to_web_ChsName = value;
                    var newValue = this.URL_upload_to_web_ChsName;
                    OnPropertyChanged(nameof(URL_upload_to_web_ChsName), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// String in the field ayh, stored as given. No parsing or format check happens here, so
        /// any text, including empty or null, is accepted.
        /// </summary>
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

        /// <summary>
        /// Flag in _OrderListShowPcName. The setter reads no machine information and keeps only
        /// whether the option is on.
        /// </summary>
        public bool OrderListShowPcName
        {
            get => this._OrderListShowPcName;
            set
            {
                if ((this._OrderListShowPcName != value))
                {
                    var oldValue = this.OrderListShowPcName;
                    this._OrderListShowPcName = value;
                    var newValue = this.OrderListShowPcName;
                    OnPropertyChanged(nameof(OrderListShowPcName), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Decimal in _ProgressBarStep with no lower bound: zero and negative values are stored,
        /// and fractional steps such as 0.5m are kept without rounding.
        /// </summary>
        public decimal ProgressBarStep
        {
            get => this._ProgressBarStep;
            set
            {
                if ((this._ProgressBarStep != value))
                {
                    var oldValue = this.ProgressBarStep;
                    this._ProgressBarStep = value;
                    var newValue = this.ProgressBarStep;
                    OnPropertyChanged(nameof(ProgressBarStep), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderReportSplitOthers. Each change is reported once, with old and new values,
        /// and no other property is touched.
        /// </summary>
        public bool OrderReportSplitOthers
        {
            get => this._OrderReportSplitOthers;
            set
            {
                if ((this._OrderReportSplitOthers != value))
                {
                    var oldValue = this.OrderReportSplitOthers;
                    this._OrderReportSplitOthers = value;
                    var newValue = this.OrderReportSplitOthers;
                    OnPropertyChanged(nameof(OrderReportSplitOthers), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _orders_PicCol_show, alongside orders_Remark_show and orders_print_perdito_show;
        /// each of the three has its own field and notification.
        /// </summary>
        public bool orders_PicCol_show
        {
            get => this._orders_PicCol_show;
            set
            {
                if ((this._orders_PicCol_show != value))
                {
                    var oldValue = this.orders_PicCol_show;
                    this._orders_PicCol_show = value;
                    var newValue = this.orders_PicCol_show;
                    OnPropertyChanged(nameof(orders_PicCol_show), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _OrderPuntoDecimal. Being a bool, it carries no numeric setting, only on or off.
        /// </summary>
        public bool OrderPuntoDecimal
        {
            get => this._OrderPuntoDecimal;
            set
            {
                if ((this._OrderPuntoDecimal != value))
                {
                    var oldValue = this.OrderPuntoDecimal;
                    this._OrderPuntoDecimal = value;
                    var newValue = this.OrderPuntoDecimal;
                    OnPropertyChanged(nameof(OrderPuntoDecimal), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _remoteStockFiterByPID. Its name begins lower-case, and nameof passes it exactly
        /// that way.
        /// </summary>
        public bool remoteStockFiterByPID
        {
            get => this._remoteStockFiterByPID;
            set
            {
                if ((this._remoteStockFiterByPID != value))
                {
                    var oldValue = this.remoteStockFiterByPID;
                    this._remoteStockFiterByPID = value;
                    var newValue = this.remoteStockFiterByPID;
                    OnPropertyChanged(nameof(remoteStockFiterByPID), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Integer in _StartingTimeOut with no unit conversion or range check. Zero and negative
        /// values are stored as given, and the value is kept even while StartingTimeOutEnable is
        /// false.
        /// </summary>
        public int StartingTimeOut
        {
            get => this._StartingTimeOut;
            set
            {
                if ((this._StartingTimeOut != value))
                {
                    var oldValue = this.StartingTimeOut;
                    this._StartingTimeOut = value;
                    var newValue = this.StartingTimeOut;
                    OnPropertyChanged(nameof(StartingTimeOut), oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Flag in _StartingTimeOutEnable. Switching it does not reset or validate StartingTimeOut,
        /// which keeps its last assigned value. Setting the two in either order produces one
        /// notification for each that actually changed.
        /// </summary>
        public bool StartingTimeOutEnable
        {
            get => this._StartingTimeOutEnable;
            set
            {
                if ((this._StartingTimeOutEnable != value))
                {
                    var oldValue = this.StartingTimeOutEnable;
                    this._StartingTimeOutEnable = value;
                    var newValue = this.StartingTimeOutEnable;
                    OnPropertyChanged(nameof(StartingTimeOutEnable), oldValue, newValue);
                }
            }
        }
    }
}
