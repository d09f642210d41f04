/*
 * Holds a batch of settings values on the partial SettingsBase class, each kept as a private
 * backing field paired with a public property. Every setter first compares the incoming value with
 * the stored one using that type's own equality. If they match, it returns early; otherwise it
 * keeps the previous value, stores the new one, and calls OnPropertyChanged with the property
 * name, the previous value and the new value. No member here reads another, so the properties
 * share no state beyond the instance and can be set in any order. Their only common point is the
 * OnPropertyChanged call that each real change goes through.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using FreeSql.Internal;
using System.Collections.Concurrent;
using DORVOLIO.Winforms;
using BootstrapBlazor.Components;
using System.ComponentModel.DataAnnotations;
using FreeSql.DatabaseModel;
using FreeSql;
using BootstrapBlazor.FontAwesome;
using System.Runtime.CompilerServices;
using System.Diagnostics;
using FreeSql.Extensions.JsonMap;
using Newtonsoft.Json.Linq;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {
        /// <summary>
        /// Every backing field carries DebuggerBrowsable Never, so debugger variable windows show
        /// only the public property and not a second entry for the same value. Fields start at
        /// their type defaults (false, 0, or null for strings) until a setter or other code assigns
        /// them.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _PurchaseHidePriceBuy;
        /// <summary>
        /// _ipPrinterPort is declared decimal, so its setter compares with decimal.Equals rather
        /// than integer equality; for example 80 and 80.0 count as the same value.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _ipPrinterPort;
        /// <summary>
        /// _ipPrinterIpAdress starts null, so the first assignment of any string, even an empty
        /// one, raises a change because string.Equals(null, "") is false.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ipPrinterIpAdress;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _AskSentOrdersByEmail;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _emalFrom;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _ExpExcelCfg1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _YunAppExp;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _cussqlnotrans;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _CheckBoxFacturaDaysSerial;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _duihuoSaveOnlyCheckLines;
        /// <summary>
        /// _oidtemp is an int and its setter uses plain ==, so any distinct integer, negative ones
        /// included, is accepted and reported.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _oidtemp;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _uplevelServerDDNS;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _uplevelServer;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _u8Server;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _U8ddns;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _RemoteSyncPVP;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _OrdersToolBarFontsize;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _UseEmployyeComisionWithBase;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _OrderAdminNoChangeDate;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _OrderImpNoAddNewClient;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _OrderAdminForceChangeDate;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ImportFilesDropDownListType;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _FxDir;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _BosonDir;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _exSalesRecord;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _ManualActivateFacturaID3;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscX;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscY;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscPrinterName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscW;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscH;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscGap;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscSpeed;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscDENSITY;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscDERECTION;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscREFERENCE1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscREFERENCE2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscTestName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscTestBarcode;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscBH;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscBX;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscBY;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscCX;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscCY;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscCH;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscPX;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscPY;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscPH;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscTestPrice;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscTestUsercode;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscTestQty;
        /// <summary>
        /// _prnBarcodeScheme is an int with no range attached; whatever number is assigned is
        /// stored as given.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _prnBarcodeScheme;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscPricePrefixChar;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _tscPriceSuffixChar;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _A4withClientContactName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscH0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscY2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscY2Words;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscCY2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscCH2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscColumn;
        /// <summary>
        /// _tscSensor is an int like _prnBarcodeScheme, compared with == in its setter.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _tscSensor;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _tscQrcode;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _tscColumnX;
        /// <summary>
        /// _Debug2LogLevel is an int; the setter applies no bounds, so any level value is kept.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _Debug2LogLevel;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _exMonitor;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _DSP2minitorConfigPicTick;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _DSP2minitorConfigPicDir;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _DSP2minitorConfigSplit;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _DSP2minitorConfigStyleVertical;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _ProductList_reserve;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _ProductList_locking;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _ProductList_UnitsOnOrder;
        /// <summary>
        /// PurchaseHidePriceBuy shows the setter shape every property below repeats: compare,
        /// return on no change, keep the old value, store, then notify.
        /// </summary>
        public bool PurchaseHidePriceBuy { get => _PurchaseHidePriceBuy;

            set
            {
                // Returning here keeps listeners from hearing about an assignment that changes
                // nothing; setting true twice in a row raises only one notification.
                if (_PurchaseHidePriceBuy == value)
                    return;

                // The old value is read through the getter before the field is overwritten;
                // reading it after the next line would hand OnPropertyChanged the new value twice.
                var oldValue = PurchaseHidePriceBuy;
                // Only after the old value is saved does the field change, so the pair passed on
                // below is always before and after.
                _PurchaseHidePriceBuy = value;
                // The new value is read back through the getter, which returns the field just
                // assigned; nameof keeps the reported name in step with the identifier if it is
                // renamed.
                OnPropertyChanged(nameof(PurchaseHidePriceBuy), oldValue, PurchaseHidePriceBuy);
            }
        }
        public decimal ipPrinterPort { get => _ipPrinterPort;

            set
            {
                // decimal.Equals compares numeric value and ignores scale, so setting 2.50 when
                // 2.5 is stored returns here and the stored representation stays 2.5.
                if (decimal.Equals(_ipPrinterPort, value))
                    return;

                var oldValue = ipPrinterPort;
                _ipPrinterPort = value;
                OnPropertyChanged(nameof(ipPrinterPort), oldValue, ipPrinterPort);
            }
        }
        public string ipPrinterIpAdress { get => _ipPrinterIpAdress;

            set
            {
                // The static string.Equals is ordinal, case-sensitive and accepts nulls on both
                // sides: null to null returns early, while "abc" to "ABC" counts as a change.
                if (string.Equals(_ipPrinterIpAdress, value))
                    return;

                var oldValue = ipPrinterIpAdress;
                _ipPrinterIpAdress = value;
                OnPropertyChanged(nameof(ipPrinterIpAdress), oldValue, ipPrinterIpAdress);
            }
        }
        public bool AskSentOrdersByEmail { get => _AskSentOrdersByEmail;

            set
            {
                // For a bool that passes this guard, the old value is always the negation of the
                // new one, so listeners always see the pair (false, true) or (true, false).
                if (_AskSentOrdersByEmail == value)
                    return;

                var oldValue = AskSentOrdersByEmail;
                _AskSentOrdersByEmail = value;
                OnPropertyChanged(nameof(AskSentOrdersByEmail), oldValue, AskSentOrdersByEmail);
            }
        }
        public string emalFrom { get => _emalFrom;

            set
            {
                // Spaces are not trimmed before comparison, so "a" and "a " differ and the second
                // is stored with its trailing space and reported.
                if (string.Equals(_emalFrom, value))
                    return;

                var oldValue = emalFrom;
                _emalFrom = value;
                OnPropertyChanged(nameof(emalFrom), oldValue, emalFrom);
            }
        }
        public bool ExpExcelCfg1 { get => _ExpExcelCfg1;

            set
            {
                // While the field still holds its default false, assigning false returns here with
                // no notification; only a switch to true is reported.
                if (_ExpExcelCfg1 == value)
                    return;

                var oldValue = ExpExcelCfg1;
                _ExpExcelCfg1 = value;
                OnPropertyChanged(nameof(ExpExcelCfg1), oldValue, ExpExcelCfg1);
            }
        }
        public string YunAppExp { get => _YunAppExp;

            set
            {
                // Setting null after a string was stored is allowed and reported, with the
                // previous string as the old value and null as the new one.
                if (string.Equals(_YunAppExp, value))
                    return;

                var oldValue = YunAppExp;
                _YunAppExp = value;
                OnPropertyChanged(nameof(YunAppExp), oldValue, YunAppExp);
            }
        }
        public bool cussqlnotrans { get => _cussqlnotrans;

            set
            {
                // The setter does nothing but store and notify; any effect of this flag comes from
                // code that reads the property or handles the notification.
                if (_cussqlnotrans == value)
                    return;

                var oldValue = cussqlnotrans;
                _cussqlnotrans = value;
                OnPropertyChanged(nameof(cussqlnotrans), oldValue, cussqlnotrans);
            }
        }
        public bool CheckBoxFacturaDaysSerial { get => _CheckBoxFacturaDaysSerial;

            set
            {
                // The guard reads the backing field while the capture below reads the getter; both
                // return the same value here, so the comparison and the saved old value agree.
                if (_CheckBoxFacturaDaysSerial == value)
                    return;

                var oldValue = CheckBoxFacturaDaysSerial;
                _CheckBoxFacturaDaysSerial = value;
                OnPropertyChanged(nameof(CheckBoxFacturaDaysSerial), oldValue, CheckBoxFacturaDaysSerial);
            }
        }
        public bool duihuoSaveOnlyCheckLines { get => _duihuoSaveOnlyCheckLines;

            set
            {
                // Toggling false, true, false raises two notifications, with old and new pairs
                // (false, true) and then (true, false).
                if (_duihuoSaveOnlyCheckLines == value)
                    return;

                var oldValue = duihuoSaveOnlyCheckLines;
                _duihuoSaveOnlyCheckLines = value;
                OnPropertyChanged(nameof(duihuoSaveOnlyCheckLines), oldValue, duihuoSaveOnlyCheckLines);
            }
        }
        public int oidtemp { get => _oidtemp;

            set
            {
                // Going from 0 to 5 raises one notification with old 0 and new 5; assigning 5
                // again returns here.
                if (_oidtemp == value)
                    return;

                var oldValue = oidtemp;
                _oidtemp = value;
                OnPropertyChanged(nameof(oidtemp), oldValue, oidtemp);
            }
        }
        public bool uplevelServerDDNS { get => _uplevelServerDDNS;

            set
            {
                // This flag and uplevelServer are independent members; setting one never touches
                // or notifies the other.
                if (_uplevelServerDDNS == value)
                    return;

                var oldValue = uplevelServerDDNS;
                _uplevelServerDDNS = value;
                OnPropertyChanged(nameof(uplevelServerDDNS), oldValue, uplevelServerDDNS);
            }
        }
        public string uplevelServer { get => _uplevelServer;

            set
            {
                // The string is stored as given with no format check, so an empty string replacing
                // a non-empty one is kept and reported like any other change.
                if (string.Equals(_uplevelServer, value))
                    return;

                var oldValue = uplevelServer;
                _uplevelServer = value;
                OnPropertyChanged(nameof(uplevelServer), oldValue, uplevelServer);
            }
        }
        public string u8Server { get => _u8Server;

            set
            {
                // Assigning the same text from a different string instance still returns here,
                // because string.Equals compares characters, not references.
                if (string.Equals(_u8Server, value))
                    return;

                var oldValue = u8Server;
                _u8Server = value;
                OnPropertyChanged(nameof(u8Server), oldValue, u8Server);
            }
        }
        public bool U8ddns { get => _U8ddns;

            set
            {
                // The name passed on is "U8ddns" exactly as declared, so a listener matching by
                // name sees this exact casing, which differs from u8Server.
                if (_U8ddns == value)
                    return;

                var oldValue = U8ddns;
                _U8ddns = value;
                OnPropertyChanged(nameof(U8ddns), oldValue, U8ddns);
            }
        }
        public bool RemoteSyncPVP { get => _RemoteSyncPVP;

            set
            {
                // While the field holds its default false, setting false, for example in an object
                // initializer, produces no notification.
                if (_RemoteSyncPVP == value)
                    return;

                var oldValue = RemoteSyncPVP;
                _RemoteSyncPVP = value;
                OnPropertyChanged(nameof(RemoteSyncPVP), oldValue, RemoteSyncPVP);
            }
        }
        public decimal OrdersToolBarFontsize { get => _OrdersToolBarFontsize;

            set
            {
                // Any decimal, zero or negative included, is stored; there is no range check, so 0
                // replacing 9 is reported as old 9, new 0.
                if (decimal.Equals(_OrdersToolBarFontsize, value))
                    return;

                var oldValue = OrdersToolBarFontsize;
                _OrdersToolBarFontsize = value;
                OnPropertyChanged(nameof(OrdersToolBarFontsize), oldValue, OrdersToolBarFontsize);
            }
        }
        public bool UseEmployyeComisionWithBase { get => _UseEmployyeComisionWithBase;

            set
            {
                // The reported name comes from nameof and matches the property's declared spelling
                // letter for letter.
                if (_UseEmployyeComisionWithBase == value)
                    return;

                var oldValue = UseEmployyeComisionWithBase;
                _UseEmployyeComisionWithBase = value;
                OnPropertyChanged(nameof(UseEmployyeComisionWithBase), oldValue, UseEmployyeComisionWithBase);
            }
        }
        public bool OrderAdminNoChangeDate { get => _OrderAdminNoChangeDate;

            set
            {
                // This flag and OrderAdminForceChangeDate are stored separately, and nothing in
                // either setter stops both from being true at once.
                if (_OrderAdminNoChangeDate == value)
                    return;

                var oldValue = OrderAdminNoChangeDate;
                _OrderAdminNoChangeDate = value;
                OnPropertyChanged(nameof(OrderAdminNoChangeDate), oldValue, OrderAdminNoChangeDate);
            }
        }
        public bool OrderImpNoAddNewClient { get => _OrderImpNoAddNewClient;

            set
            {
                // The early return happens before the old value is read, so an assignment that
                // changes nothing costs only the comparison.
                if (_OrderImpNoAddNewClient == value)
                    return;

                var oldValue = OrderImpNoAddNewClient;
                _OrderImpNoAddNewClient = value;
                OnPropertyChanged(nameof(OrderImpNoAddNewClient), oldValue, OrderImpNoAddNewClient);
            }
        }
        public bool OrderAdminForceChangeDate { get => _OrderAdminForceChangeDate;

            set
            {
                // Setting this to true while OrderAdminNoChangeDate is true raises a notification
                // only for this property.
                if (_OrderAdminForceChangeDate == value)
                    return;

                var oldValue = OrderAdminForceChangeDate;
                _OrderAdminForceChangeDate = value;
                OnPropertyChanged(nameof(OrderAdminForceChangeDate), oldValue, OrderAdminForceChangeDate);
            }
        }
        public string ImportFilesDropDownListType { get => _ImportFilesDropDownListType;

            set
            {
                // Ordinal comparison does not depend on the current culture, so whether a change
                // is detected is the same on every machine.
                if (string.Equals(_ImportFilesDropDownListType, value))
                    return;

                var oldValue = ImportFilesDropDownListType;
                _ImportFilesDropDownListType = value;
                OnPropertyChanged(nameof(ImportFilesDropDownListType), oldValue, ImportFilesDropDownListType);
            }
        }
        public string FxDir { get => _FxDir;

            set
            {
                // Paths are compared character by character, so C:\x, C:\x\ and c:\x are three
                // different values and switching between them raises a change.
                if (string.Equals(_FxDir, value))
                    return;

                var oldValue = FxDir;
                _FxDir = value;
                OnPropertyChanged(nameof(FxDir), oldValue, FxDir);
            }
        }
        public string BosonDir { get => _BosonDir;

            set
            {
                // No existence check is made on the path; the string is stored and reported
                // exactly as assigned.
                if (string.Equals(_BosonDir, value))
                    return;

                var oldValue = BosonDir;
                _BosonDir = value;
                OnPropertyChanged(nameof(BosonDir), oldValue, BosonDir);
            }
        }
        public bool exSalesRecord { get => _exSalesRecord;

            set
            {
                // A change handler that assigns the same value back to this property returns here
                // at once instead of re-entering the notify step.
                if (_exSalesRecord == value)
                    return;

                var oldValue = exSalesRecord;
                _exSalesRecord = value;
                OnPropertyChanged(nameof(exSalesRecord), oldValue, exSalesRecord);
            }
        }
        public bool ManualActivateFacturaID3 { get => _ManualActivateFacturaID3;

            set
            {
                // Field and property stay in step only through this setter; assigning
                // _ManualActivateFacturaID3 directly elsewhere in the class would change the value
                // with no notification.
                if (_ManualActivateFacturaID3 == value)
                    return;

                var oldValue = ManualActivateFacturaID3;
                _ManualActivateFacturaID3 = value;
                OnPropertyChanged(nameof(ManualActivateFacturaID3), oldValue, ManualActivateFacturaID3);
            }
        }
        public decimal tscX { get => _tscX;

            set
            {
                // tscX accepts fractional values; 10.25 replacing 10 is reported with old 10 and
                // new 10.25.
                if (decimal.Equals(_tscX, value))
                    return;

                var oldValue = tscX;
                _tscX = value;
                OnPropertyChanged(nameof(tscX), oldValue, tscX);
            }
        }
        public decimal tscY { get => _tscY;

            set
            {
                // Setting 10.0 when 10 is stored returns here, since the decimal comparison
                // ignores the extra trailing zero.
                if (decimal.Equals(_tscY, value))
                    return;

                var oldValue = tscY;
                _tscY = value;
                OnPropertyChanged(nameof(tscY), oldValue, tscY);
            }
        }
        public string tscPrinterName { get => _tscPrinterName;

            set
            {
                // The name is kept verbatim with case preserved; "Label" replacing "label" counts
                // as a change.
                if (string.Equals(_tscPrinterName, value))
                    return;

                var oldValue = tscPrinterName;
                _tscPrinterName = value;
                OnPropertyChanged(nameof(tscPrinterName), oldValue, tscPrinterName);
            }
        }
        public decimal tscW { get => _tscW;

            set
            {
                // The value is stored with its scale intact, so after 40.00 replaces 0 a later
                // read returns 40.00 exactly.
                if (decimal.Equals(_tscW, value))
                    return;

                var oldValue = tscW;
                _tscW = value;
                OnPropertyChanged(nameof(tscW), oldValue, tscW);
            }
        }
        public decimal tscH { get => _tscH;

            set
            {
                // While the field holds its default 0, assigning 0 or 0.0 raises nothing, because
                // both equal zero as decimals.
                if (decimal.Equals(_tscH, value))
                    return;

                var oldValue = tscH;
                _tscH = value;
                OnPropertyChanged(nameof(tscH), oldValue, tscH);
            }
        }
        public decimal tscGap { get => _tscGap;

            set
            {
                // Negative numbers pass the guard and are stored unchanged; no clamp is applied
                // here.
                if (decimal.Equals(_tscGap, value))
                    return;

                var oldValue = tscGap;
                _tscGap = value;
                OnPropertyChanged(nameof(tscGap), oldValue, tscGap);
            }
        }
        public decimal tscSpeed { get => _tscSpeed;

            set
            {
                // No rounding is applied, so 3.5 stays 3.5 in the field and in the notification.
                if (decimal.Equals(_tscSpeed, value))
                    return;

                var oldValue = tscSpeed;
                _tscSpeed = value;
                OnPropertyChanged(nameof(tscSpeed), oldValue, tscSpeed);
            }
        }
        public decimal tscDENSITY { get => _tscDENSITY;

            set
            {
                // Each decimal setter works on its own field, so changing this one never refreshes
                // or re-notifies tscSpeed or any other member.
                if (decimal.Equals(_tscDENSITY, value))
                    return;

                var oldValue = tscDENSITY;
                _tscDENSITY = value;
                OnPropertyChanged(nameof(tscDENSITY), oldValue, tscDENSITY);
            }
        }
        public decimal tscDERECTION { get => _tscDERECTION;

            set
            {
                // The reported name keeps the declared spelling and capitals, because nameof
                // copies the identifier as written.
                if (decimal.Equals(_tscDERECTION, value))
                    return;

                var oldValue = tscDERECTION;
                _tscDERECTION = value;
                OnPropertyChanged(nameof(tscDERECTION), oldValue, tscDERECTION);
            }
        }
        public decimal tscREFERENCE1 { get => _tscREFERENCE1;

            set
            {
                // This member and tscREFERENCE2 are separate; setting both in turn produces two
                // notifications, one per name.
                if (decimal.Equals(_tscREFERENCE1, value))
                    return;

                var oldValue = tscREFERENCE1;
                _tscREFERENCE1 = value;
                OnPropertyChanged(nameof(tscREFERENCE1), oldValue, tscREFERENCE1);
            }
        }
        public decimal tscREFERENCE2 { get => _tscREFERENCE2;

            set
            {
                // Its value is never compared with tscREFERENCE1; the guard only looks at this
                // member's own previous value.
                if (decimal.Equals(_tscREFERENCE2, value))
                    return;

                var oldValue = tscREFERENCE2;
                _tscREFERENCE2 = value;
                OnPropertyChanged(nameof(tscREFERENCE2), oldValue, tscREFERENCE2);
            }
        }
        public string tscTestName { get => _tscTestName;

            set
            {
                // Setting an empty string over null is reported, and so is null over an empty
                // string, since ordinal equality keeps them distinct.
                if (string.Equals(_tscTestName, value))
                    return;

                var oldValue = tscTestName;
                _tscTestName = value;
                OnPropertyChanged(nameof(tscTestName), oldValue, tscTestName);
            }
        }
        public string tscTestBarcode { get => _tscTestBarcode;

            set
            {
                // Held as a string, so leading zeros survive; "0012" and "12" are different values
                // here and switching between them is reported.
                if (string.Equals(_tscTestBarcode, value))
                    return;

                var oldValue = tscTestBarcode;
                _tscTestBarcode = value;
                OnPropertyChanged(nameof(tscTestBarcode), oldValue, tscTestBarcode);
            }
        }
        public decimal tscBH { get => _tscBH;

            set
            {
                // Values like 1.5 and 1.50 compare equal, so reassigning with a different scale
                // leaves the first representation in place and sends nothing.
                if (decimal.Equals(_tscBH, value))
                    return;

                var oldValue = tscBH;
                _tscBH = value;
                OnPropertyChanged(nameof(tscBH), oldValue, tscBH);
            }
        }
        public decimal tscBX { get => _tscBX;

            set
            {
                // The old value is copied into a local decimal before the store, so the
                // notification carries the previous number even though the field changes right
                // after.
                if (decimal.Equals(_tscBX, value))
                    return;

                var oldValue = tscBX;
                _tscBX = value;
                OnPropertyChanged(nameof(tscBX), oldValue, tscBX);
            }
        }
        public decimal tscBY { get => _tscBY;

            set
            {
                // An assignment that changes nothing costs one decimal comparison and a return.
                if (decimal.Equals(_tscBY, value))
                    return;

                var oldValue = tscBY;
                _tscBY = value;
                OnPropertyChanged(nameof(tscBY), oldValue, tscBY);
            }
        }
        public decimal tscCX { get => _tscCX;

            set
            {
                // Same shape as tscBX; the two are compared and notified separately, never against
                // each other.
                if (decimal.Equals(_tscCX, value))
                    return;

                var oldValue = tscCX;
                _tscCX = value;
                OnPropertyChanged(nameof(tscCX), oldValue, tscCX);
            }
        }
        public decimal tscCY { get => _tscCY;

            set
            {
                // Values up to decimal.MaxValue are stored as given, and the equality check itself
                // cannot overflow.
                if (decimal.Equals(_tscCY, value))
                    return;

                var oldValue = tscCY;
                _tscCY = value;
                OnPropertyChanged(nameof(tscCY), oldValue, tscCY);
            }
        }
        public decimal tscCH { get => _tscCH;

            set
            {
                // When the value changes from 2 to 2.1, the guard fails, the field becomes 2.1 and
                // the notification carries 2 and 2.1.
                if (decimal.Equals(_tscCH, value))
                    return;

                var oldValue = tscCH;
                _tscCH = value;
                OnPropertyChanged(nameof(tscCH), oldValue, tscCH);
            }
        }
        public decimal tscPX { get => _tscPX;

            set
            {
                // A caller that writes back the value it just read triggers no notification, since
                // the guard sees equality.
                if (decimal.Equals(_tscPX, value))
                    return;

                var oldValue = tscPX;
                _tscPX = value;
                OnPropertyChanged(nameof(tscPX), oldValue, tscPX);
            }
        }
        public decimal tscPY { get => _tscPY;

            set
            {
                // The getter has no logic of its own, so the values read before and after the
                // assignment are exactly the field's contents at those moments.
                if (decimal.Equals(_tscPY, value))
                    return;

                var oldValue = tscPY;
                _tscPY = value;
                OnPropertyChanged(nameof(tscPY), oldValue, tscPY);
            }
        }
        public decimal tscPH { get => _tscPH;

            set
            {
                // No minimum applies; 0 replacing a positive value is accepted and reported.
                if (decimal.Equals(_tscPH, value))
                    return;

                var oldValue = tscPH;
                _tscPH = value;
                OnPropertyChanged(nameof(tscPH), oldValue, tscPH);
            }
        }
        public string tscTestPrice { get => _tscTestPrice;

            set
            {
                // A price kept as text is compared as text: "1.5" and "1.50" differ here, unlike
                // in the decimal members.
                if (string.Equals(_tscTestPrice, value))
                    return;

                var oldValue = tscTestPrice;
                _tscTestPrice = value;
                OnPropertyChanged(nameof(tscTestPrice), oldValue, tscTestPrice);
            }
        }
        public string tscTestUsercode { get => _tscTestUsercode;

            set
            {
                // Whitespace-only strings are stored like any other text; they are not turned into
                // null or empty.
                if (string.Equals(_tscTestUsercode, value))
                    return;

                var oldValue = tscTestUsercode;
                _tscTestUsercode = value;
                OnPropertyChanged(nameof(tscTestUsercode), oldValue, tscTestUsercode);
            }
        }
        public decimal tscTestQty { get => _tscTestQty;

            set
            {
                // Stored as a decimal, so fractions are allowed; 2 and 2.000 compare equal, so
                // switching between them sends nothing.
                if (decimal.Equals(_tscTestQty, value))
                    return;

                var oldValue = tscTestQty;
                _tscTestQty = value;
                OnPropertyChanged(nameof(tscTestQty), oldValue, tscTestQty);
            }
        }
        public int prnBarcodeScheme { get => _prnBarcodeScheme;

            set
            {
                // Any int is accepted, with no check against a set of known schemes; whatever
                // number arrives is stored and reported.
                if (_prnBarcodeScheme == value)
                    return;

                var oldValue = prnBarcodeScheme;
                _prnBarcodeScheme = value;
                OnPropertyChanged(nameof(prnBarcodeScheme), oldValue, prnBarcodeScheme);
            }
        }
        public string tscPricePrefixChar { get => _tscPricePrefixChar;

            set
            {
                // Although the property holds a string, nothing limits it to one character; "ab"
                // is stored as is.
                if (string.Equals(_tscPricePrefixChar, value))
                    return;

                var oldValue = tscPricePrefixChar;
                _tscPricePrefixChar = value;
                OnPropertyChanged(nameof(tscPricePrefixChar), oldValue, tscPricePrefixChar);
            }
        }
        public string tscPriceSuffixChar { get => _tscPriceSuffixChar;

            set
            {
                // Null and empty are distinct: clearing with "" after null raises a change, while
                // assigning null again does not.
                if (string.Equals(_tscPriceSuffixChar, value))
                    return;

                var oldValue = tscPriceSuffixChar;
                _tscPriceSuffixChar = value;
                OnPropertyChanged(nameof(tscPriceSuffixChar), oldValue, tscPriceSuffixChar);
            }
        }
        public bool A4withClientContactName { get => _A4withClientContactName;

            set
            {
                // This flag follows the same equality-guard path as the other booleans and has no
                // link to the tsc members around it.
                if (_A4withClientContactName == value)
                    return;

                var oldValue = A4withClientContactName;
                _A4withClientContactName = value;
                OnPropertyChanged(nameof(A4withClientContactName), oldValue, A4withClientContactName);
            }
        }
        public decimal tscH0 { get => _tscH0;

            set
            {
                // Separate from tscH; a change to one leaves the other untouched and does not
                // notify for it.
                if (decimal.Equals(_tscH0, value))
                    return;

                var oldValue = tscH0;
                _tscH0 = value;
                OnPropertyChanged(nameof(tscH0), oldValue, tscH0);
            }
        }
        public decimal tscY2 { get => _tscY2;

            set
            {
                // Independent of tscY, so updating both means two assignments and, when both
                // values differ, two notifications.
                if (decimal.Equals(_tscY2, value))
                    return;

                var oldValue = tscY2;
                _tscY2 = value;
                OnPropertyChanged(nameof(tscY2), oldValue, tscY2);
            }
        }
        public decimal tscY2Words { get => _tscY2Words;

            set
            {
                // A decimal like its neighbours; 0.1 replacing 0 raises one notification carrying
                // those two values.
                if (decimal.Equals(_tscY2Words, value))
                    return;

                var oldValue = tscY2Words;
                _tscY2Words = value;
                OnPropertyChanged(nameof(tscY2Words), oldValue, tscY2Words);
            }
        }
        public decimal tscCY2 { get => _tscCY2;

            set
            {
                // Compared by numeric value only, so 5 and 5.00 count as the same setting.
                if (decimal.Equals(_tscCY2, value))
                    return;

                var oldValue = tscCY2;
                _tscCY2 = value;
                OnPropertyChanged(nameof(tscCY2), oldValue, tscCY2);
            }
        }
        public decimal tscCH2 { get => _tscCH2;

            set
            {
                // Decimals that differ by 0.01 still differ: 3.00 to 3.01 passes the guard and is
                // reported.
                if (decimal.Equals(_tscCH2, value))
                    return;

                var oldValue = tscCH2;
                _tscCH2 = value;
                OnPropertyChanged(nameof(tscCH2), oldValue, tscCH2);
            }
        }
        public decimal tscColumn { get => _tscColumn;

            set
            {
                // Stored as a decimal, so a fractional value such as 1.5 is accepted here without
                // rounding.
                if (decimal.Equals(_tscColumn, value))
                    return;

                var oldValue = tscColumn;
                _tscColumn = value;
                OnPropertyChanged(nameof(tscColumn), oldValue, tscColumn);
            }
        }
        public int tscSensor { get => _tscSensor;

            set
            {
                // An int with no range check; going from 0 to 1 reports old 0, new 1.
                if (_tscSensor == value)
                    return;

                var oldValue = tscSensor;
                _tscSensor = value;
                OnPropertyChanged(nameof(tscSensor), oldValue, tscSensor);
            }
        }
        public bool tscQrcode { get => _tscQrcode;

            set
            {
                // Going from false to true reports false then true; setting true again is silent.
                if (_tscQrcode == value)
                    return;

                var oldValue = tscQrcode;
                _tscQrcode = value;
                OnPropertyChanged(nameof(tscQrcode), oldValue, tscQrcode);
            }
        }
        public decimal tscColumnX { get => _tscColumnX;

            set
            {
                // Fractional offsets are kept; 12.5 replacing 12 is reported as a change.
                if (decimal.Equals(_tscColumnX, value))
                    return;

                var oldValue = tscColumnX;
                _tscColumnX = value;
                OnPropertyChanged(nameof(tscColumnX), oldValue, tscColumnX);
            }
        }
        public int Debug2LogLevel { get => _Debug2LogLevel;

            set
            {
                // Levels are plain ints; nothing in this setter compares them with a threshold or
                // validates them.
                if (_Debug2LogLevel == value)
                    return;

                var oldValue = Debug2LogLevel;
                _Debug2LogLevel = value;
                OnPropertyChanged(nameof(Debug2LogLevel), oldValue, Debug2LogLevel);
            }
        }
        public bool exMonitor { get => _exMonitor;

            set
            {
                // Changing the flag only stores and notifies; enabling it runs nothing else in
                // this setter.
                if (_exMonitor == value)
                    return;

                var oldValue = exMonitor;
                _exMonitor = value;
                OnPropertyChanged(nameof(exMonitor), oldValue, exMonitor);
            }
        }
        public decimal DSP2minitorConfigPicTick { get => _DSP2minitorConfigPicTick;

            set
            {
                // A tick of 0 or a negative number passes the guard and is stored; any later read
                // returns exactly that number.
                if (decimal.Equals(_DSP2minitorConfigPicTick, value))
                    return;

                var oldValue = DSP2minitorConfigPicTick;
                _DSP2minitorConfigPicTick = value;
                OnPropertyChanged(nameof(DSP2minitorConfigPicTick), oldValue, DSP2minitorConfigPicTick);
            }
        }
        public string DSP2minitorConfigPicDir { get => _DSP2minitorConfigPicDir;

            set
            {
                // The directory text is not normalized, so adding a trailing separator makes it a
                // different value and raises a change.
                if (string.Equals(_DSP2minitorConfigPicDir, value))
                    return;

                var oldValue = DSP2minitorConfigPicDir;
                _DSP2minitorConfigPicDir = value;
                OnPropertyChanged(nameof(DSP2minitorConfigPicDir), oldValue, DSP2minitorConfigPicDir);
            }
        }
        public int DSP2minitorConfigSplit { get => _DSP2minitorConfigSplit;

            set
            {
                // Compared with ==; going from 2 to 3 is reported as old 2, new 3.
                if (_DSP2minitorConfigSplit == value)
                    return;

                var oldValue = DSP2minitorConfigSplit;
                _DSP2minitorConfigSplit = value;
                OnPropertyChanged(nameof(DSP2minitorConfigSplit), oldValue, DSP2minitorConfigSplit);
            }
        }
        public bool DSP2minitorConfigStyleVertical { get => _DSP2minitorConfigStyleVertical;

            set
            {
                // While the field still holds its default false, only setting true is reported.
                if (_DSP2minitorConfigStyleVertical == value)
                    return;

                var oldValue = DSP2minitorConfigStyleVertical;
                _DSP2minitorConfigStyleVertical = value;
                OnPropertyChanged(nameof(DSP2minitorConfigStyleVertical), oldValue, DSP2minitorConfigStyleVertical);
            }
        }
        public bool ProductList_reserve { get => _ProductList_reserve;

            set
            {
                // This flag and the next two ProductList flags are independent; toggling all three
                // raises three separate notifications.
                if (_ProductList_reserve == value)
                    return;

                var oldValue = ProductList_reserve;
                _ProductList_reserve = value;
                OnPropertyChanged(nameof(ProductList_reserve), oldValue, ProductList_reserve);
            }
        }
        public bool ProductList_locking { get => _ProductList_locking;

            set
            {
                // An assignment that changes nothing leaves both the field and any listeners
                // alone.
                if (_ProductList_locking == value)
                    return;

                var oldValue = ProductList_locking;
                _ProductList_locking = value;
                OnPropertyChanged(nameof(ProductList_locking), oldValue, ProductList_locking);
            }
        }
        public bool ProductList_UnitsOnOrder { get => _ProductList_UnitsOnOrder;

            set
            {
                // Follows the same guard, capture, store and notify order as every other property
                // in this part of the class.
                if (_ProductList_UnitsOnOrder == value)
                    return;

                var oldValue = ProductList_UnitsOnOrder;
                _ProductList_UnitsOnOrder = value;
                OnPropertyChanged(nameof(ProductList_UnitsOnOrder), oldValue, ProductList_UnitsOnOrder);
            }
        }
    }
}
