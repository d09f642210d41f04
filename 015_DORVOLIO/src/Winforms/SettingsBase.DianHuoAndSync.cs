using System.ComponentModel;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {
        /// <summary>
        /// Every property in this partial class follows one pattern. It compares the incoming value
        /// with the backing field and returns early when they are equal, so assigning the current
        /// value again raises no notification. Otherwise it captures the old value, stores the new
        /// one and raises OnPropertyChanged with both. Repeated writes of the same value, as
        /// two-way bindings often produce, therefore do not start a chain of further change events.
        /// </summary>
        public bool RemoteSyncDto
        {
            get { return this.aih; }
            set
            {
                // Booleans compare by value, so a true-to-true or false-to-false write is silent.
                // Only a real flip reaches the notification below.
                if ((this.aih == value))
                {
                    return;
                }
                else
                {
                    // The old value is read through the getter before the field changes. Moving
                    // this read after the assignment would report the new value as both old and
                    // new. Boxing to object lets bool, decimal, int and string properties share
                    // one OnPropertyChanged signature.
                    object oldValue = this.RemoteSyncDto;
                    this.aih = value;
                    object newValue = this.RemoteSyncDto;
                    // The name passed here must match the property name exactly, including case.
                    // If the property is renamed, this string has to change with it, or listeners
                    // filtering by name will miss the change.
                    this.OnPropertyChanged("RemoteSyncDto", oldValue, newValue);
                }
            }
        }

        public bool remoteEnforceSyncCataSup
        {
            get { return this.aii; }
            set
            {
                if ((this.aii == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.remoteEnforceSyncCataSup;
                    this.aii = value;
                    object newValue = this.remoteEnforceSyncCataSup;
                    this.OnPropertyChanged("remoteEnforceSyncCataSup", oldValue, newValue);
                }
            }
        }

        public string RemoteServer
        {
            get { return this.aij; }
            set
            {
                // The static string.Equals is ordinal and case-sensitive, and it accepts null on
                // either side. Two nulls count as equal and return early. Null and the empty
                // string count as different, so switching between them raises a notification. A
                // change only in letter case, such as "a" to "A", also notifies.
                if (string.Equals(this.aij, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemoteServer;
                    // The field is assigned before the event is raised. A handler that reads
                    // RemoteServer back from this object therefore already sees the new value.
                    this.aij = value;
                    object newValue = this.RemoteServer;
                    this.OnPropertyChanged("RemoteServer", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Same null-safe ordinal comparison as the other string settings. Whatever string is
        /// assigned is stored unchanged, with no trimming or validation, and both the old and new
        /// text are handed to every change listener.
        /// </summary>
        public string DianHuopw
        {
            get { return this.aik; }
            set
            {
                if (string.Equals(this.aik, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuopw;
                    this.aik = value;
                    object newValue = this.DianHuopw;
                    this.OnPropertyChanged("DianHuopw", oldValue, newValue);
                }
            }
        }

        public bool OrderReturnToPrepago
        {
            get { return this.ail; }
            set
            {
                // A bool setting notifies only on an actual change of state.
                if ((this.ail == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderReturnToPrepago;
                    this.ail = value;
                    object newValue = this.OrderReturnToPrepago;
                    this.OnPropertyChanged("OrderReturnToPrepago", oldValue, newValue);
                }
            }
        }

        public bool DianHuoPublicShow
        {
            get { return this.aim; }
            set
            {
                if ((this.aim == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoPublicShow;
                    this.aim = value;
                    object newValue = this.DianHuoPublicShow;
                    this.OnPropertyChanged("DianHuoPublicShow", oldValue, newValue);
                }
            }
        }

        public bool DianHuoPublicShowFamily
        {
            get { return this.ain; }
            set
            {
                if ((this.ain == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoPublicShowFamily;
                    this.ain = value;
                    object newValue = this.DianHuoPublicShowFamily;
                    this.OnPropertyChanged("DianHuoPublicShowFamily", oldValue, newValue);
                }
            }
        }

        public bool DianHuoPublicShowStatus
        {
            get { return this.aio; }
            set
            {
                if ((this.aio == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoPublicShowStatus;
                    this.aio = value;
                    object newValue = this.DianHuoPublicShowStatus;
                    this.OnPropertyChanged("DianHuoPublicShowStatus", oldValue, newValue);
                }
            }
        }

        public bool dhZIP
        {
            get { return this.aip; }
            set
            {
                if ((this.aip == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.dhZIP;
                    this.aip = value;
                    object newValue = this.dhZIP;
                    this.OnPropertyChanged("dhZIP", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Decimal equality compares numeric value and ignores scale. Assigning 5.0 when the field
        /// holds 5 returns early, so the field keeps its earlier representation and no event fires.
        /// No range check is applied: zero and negative values are stored and reported like any
        /// other.
        /// </summary>
        public decimal dhSyncPollInterval
        {
            get { return this.aiq; }
            set
            {
                // Early return on an equal numeric value. For example, 10 and 10.00 are treated as
                // equal here.
                if ((this.aiq == value))
                {
                    return;
                }
                else
                {
                    // The old value is boxed as a decimal, so listeners receive the exact stored
                    // scale, for example 10.00 rather than 10.
                    object oldValue = this.dhSyncPollInterval;
                    this.aiq = value;
                    object newValue = this.dhSyncPollInterval;
                    this.OnPropertyChanged("dhSyncPollInterval", oldValue, newValue);
                }
            }
        }

        public string DianHuoEmpID
        {
            get { return this.air; }
            set
            {
                // Ordinal comparison: " 1" and "1" differ, so surrounding whitespace alone
                // triggers a notification.
                if (string.Equals(this.air, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoEmpID;
                    this.air = value;
                    object newValue = this.DianHuoEmpID;
                    this.OnPropertyChanged("DianHuoEmpID", oldValue, newValue);
                }
            }
        }

        public string DianHuotextWebEmailAddress
        {
            get { return this.ais; }
            set
            {
                // Null-safe comparison. Clearing this setting to null from a non-null value raises
                // an event whose new value is null, so listeners must accept a null newValue.
                if (string.Equals(this.ais, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuotextWebEmailAddress;
                    this.ais = value;
                    object newValue = this.DianHuotextWebEmailAddress;
                    this.OnPropertyChanged("DianHuotextWebEmailAddress", oldValue, newValue);
                }
            }
        }

        public bool DianHuoFtpOrder
        {
            get { return this.ait; }
            set
            {
                if ((this.ait == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoFtpOrder;
                    this.ait = value;
                    object newValue = this.DianHuoFtpOrder;
                    this.OnPropertyChanged("DianHuoFtpOrder", oldValue, newValue);
                }
            }
        }

        public bool OrderTopSaleCheckBoxNoCombo
        {
            get { return this.aiu; }
            set
            {
                if ((this.aiu == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderTopSaleCheckBoxNoCombo;
                    this.aiu = value;
                    object newValue = this.OrderTopSaleCheckBoxNoCombo;
                    this.OnPropertyChanged("OrderTopSaleCheckBoxNoCombo", oldValue, newValue);
                }
            }
        }

        public string PrinterPiSerial
        {
            get { return this.aiv; }
            set
            {
                // Case-sensitive comparison, so re-entering the same text in different case counts
                // as a change and is stored as typed.
                if (string.Equals(this.aiv, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PrinterPiSerial;
                    this.aiv = value;
                    object newValue = this.PrinterPiSerial;
                    this.OnPropertyChanged("PrinterPiSerial", oldValue, newValue);
                }
            }
        }

        public bool OrderStopDoubleUnits
        {
            get { return this.aiw; }
            set
            {
                if ((this.aiw == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderStopDoubleUnits;
                    this.aiw = value;
                    object newValue = this.OrderStopDoubleUnits;
                    this.OnPropertyChanged("OrderStopDoubleUnits", oldValue, newValue);
                }
            }
        }

        public bool OrderStopUse3Units
        {
            get { return this.aix; }
            set
            {
                if ((this.aix == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderStopUse3Units;
                    this.aix = value;
                    object newValue = this.OrderStopUse3Units;
                    this.OnPropertyChanged("OrderStopUse3Units", oldValue, newValue);
                }
            }
        }

        public string PrinterForNetwork
        {
            get { return this.aiy; }
            set
            {
                // Stored as given. The empty string and null are distinct values here, and each
                // transition between them notifies.
                if (string.Equals(this.aiy, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PrinterForNetwork;
                    this.aiy = value;
                    object newValue = this.PrinterForNetwork;
                    this.OnPropertyChanged("PrinterForNetwork", oldValue, newValue);
                }
            }
        }

        public bool RemindUseParking
        {
            get { return this.aiz; }
            set
            {
                if ((this.aiz == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemindUseParking;
                    this.aiz = value;
                    object newValue = this.RemindUseParking;
                    this.OnPropertyChanged("RemindUseParking", oldValue, newValue);
                }
            }
        }

        public bool RemindTicketUseReq
        {
            get { return this.aja; }
            set
            {
                if ((this.aja == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemindTicketUseReq;
                    this.aja = value;
                    object newValue = this.RemindTicketUseReq;
                    this.OnPropertyChanged("RemindTicketUseReq", oldValue, newValue);
                }
            }
        }

        public string Sys_Default_ReqName
        {
            get { return this.ajb; }
            set
            {
                // Same string pattern as the other settings. Two consecutive null assignments
                // produce no event.
                if (string.Equals(this.ajb, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.Sys_Default_ReqName;
                    this.ajb = value;
                    object newValue = this.Sys_Default_ReqName;
                    this.OnPropertyChanged("Sys_Default_ReqName", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The only int setting in this file. Any int, including zero and negatives, is accepted.
        /// Equality is exact, so only a different integer notifies.
        /// </summary>
        public int LxxpFormat
        {
            get { return this.ajc; }
            set
            {
                // Integer comparison. The early return keeps identical writes silent.
                if ((this.ajc == value))
                {
                    return;
                }
                else
                {
                    // Boxed as int, so a listener casting oldValue must unbox to int, not to long
                    // or decimal.
                    object oldValue = this.LxxpFormat;
                    this.ajc = value;
                    object newValue = this.LxxpFormat;
                    this.OnPropertyChanged("LxxpFormat", oldValue, newValue);
                }
            }
        }

        public string Sys_Default_BaseName
        {
            get { return this.ajd; }
            set
            {
                // Null-safe ordinal comparison, as for the other string settings.
                if (string.Equals(this.ajd, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.Sys_Default_BaseName;
                    this.ajd = value;
                    object newValue = this.Sys_Default_BaseName;
                    this.OnPropertyChanged("Sys_Default_BaseName", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A decimal setting with no bounds check. Fractional and negative values are kept as
        /// assigned. A change only in scale, such as 3 to 3.0, is not treated as a change.
        /// </summary>
        public decimal ticket_qty_length
        {
            get { return this.aje; }
            set
            {
                // Numeric equality, ignoring trailing zeros in the scale.
                if ((this.aje == value))
                {
                    return;
                }
                else
                {
                    // Listeners receive decimal boxes. Casting them to int or double directly
                    // would fail at unboxing.
                    object oldValue = this.ticket_qty_length;
                    this.aje = value;
                    object newValue = this.ticket_qty_length;
                    this.OnPropertyChanged("ticket_qty_length", oldValue, newValue);
                }
            }
        }

        public bool PucharseDirectUpdateStock
        {
            get { return this.ajf; }
            set
            {
                if ((this.ajf == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PucharseDirectUpdateStock;
                    this.ajf = value;
                    object newValue = this.PucharseDirectUpdateStock;
                    this.OnPropertyChanged("PucharseDirectUpdateStock", oldValue, newValue);
                }
            }
        }

        public bool OnlyReadQuantityExceptManager
        {
            get { return this.ajg; }
            set
            {
                if ((this.ajg == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OnlyReadQuantityExceptManager;
                    this.ajg = value;
                    object newValue = this.OnlyReadQuantityExceptManager;
                    this.OnPropertyChanged("OnlyReadQuantityExceptManager", oldValue, newValue);
                }
            }
        }

        public bool OnlyReadUnitPriceExceptManager
        {
            get { return this.ajh; }
            set
            {
                if ((this.ajh == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OnlyReadUnitPriceExceptManager;
                    this.ajh = value;
                    object newValue = this.OnlyReadUnitPriceExceptManager;
                    this.OnPropertyChanged("OnlyReadUnitPriceExceptManager", oldValue, newValue);
                }
            }
        }

        public bool OnlyReadDiscountExceptManager
        {
            get { return this.aji; }
            set
            {
                if ((this.aji == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OnlyReadDiscountExceptManager;
                    this.aji = value;
                    object newValue = this.OnlyReadDiscountExceptManager;
                    this.OnPropertyChanged("OnlyReadDiscountExceptManager", oldValue, newValue);
                }
            }
        }

        public bool ReportA4_withSuggestedRetailPrice
        {
            get { return this.ajj; }
            set
            {
                if ((this.ajj == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ReportA4_withSuggestedRetailPrice;
                    this.ajj = value;
                    object newValue = this.ReportA4_withSuggestedRetailPrice;
                    this.OnPropertyChanged("ReportA4_withSuggestedRetailPrice", oldValue, newValue);
                }
            }
        }

        public bool ShowLineNumberOrder
        {
            get { return this.ajk; }
            set
            {
                if ((this.ajk == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ShowLineNumberOrder;
                    this.ajk = value;
                    object newValue = this.ShowLineNumberOrder;
                    this.OnPropertyChanged("ShowLineNumberOrder", oldValue, newValue);
                }
            }
        }

        public bool ShowLineNumberPucharse
        {
            get { return this.ajl; }
            set
            {
                if ((this.ajl == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ShowLineNumberPucharse;
                    this.ajl = value;
                    object newValue = this.ShowLineNumberPucharse;
                    this.OnPropertyChanged("ShowLineNumberPucharse", oldValue, newValue);
                }
            }
        }

        public bool isDSdebug
        {
            get { return this.ajm; }
            set
            {
                if ((this.ajm == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.isDSdebug;
                    this.ajm = value;
                    object newValue = this.isDSdebug;
                    this.OnPropertyChanged("isDSdebug", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A decimal setting. Equal numeric values with different scale do not notify and leave the
        /// stored scale unchanged.
        /// </summary>
        public decimal SyncOrders
        {
            get { return this.ajn; }
            set
            {
                // The early return compares decimal values, not their text form.
                if ((this.ajn == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SyncOrders;
                    this.ajn = value;
                    object newValue = this.SyncOrders;
                    this.OnPropertyChanged("SyncOrders", oldValue, newValue);
                }
            }
        }

        public bool ProductList_Name2
        {
            get { return this.ajo; }
            set
            {
                if ((this.ajo == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductList_Name2;
                    this.ajo = value;
                    object newValue = this.ProductList_Name2;
                    this.OnPropertyChanged("ProductList_Name2", oldValue, newValue);
                }
            }
        }

        public bool ProductList_StorageLocation
        {
            get { return this.ajp; }
            set
            {
                if ((this.ajp == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductList_StorageLocation;
                    this.ajp = value;
                    object newValue = this.ProductList_StorageLocation;
                    this.OnPropertyChanged("ProductList_StorageLocation", oldValue, newValue);
                }
            }
        }

        public bool ProductList_Tax
        {
            get { return this.ajq; }
            set
            {
                if ((this.ajq == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductList_Tax;
                    this.ajq = value;
                    object newValue = this.ProductList_Tax;
                    this.OnPropertyChanged("ProductList_Tax", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Same decimal rule as SyncOrders: no range check, and a scale-only change is not
        /// reported.
        /// </summary>
        public decimal SyncProducts
        {
            get { return this.ajr; }
            set
            {
                // Value comparison only. For example, 30 and 30.0 are equal here.
                if ((this.ajr == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SyncProducts;
                    this.ajr = value;
                    object newValue = this.SyncProducts;
                    this.OnPropertyChanged("SyncProducts", oldValue, newValue);
                }
            }
        }

        public bool orders_Pic_show_cut_long_name
        {
            get { return this.ajs; }
            set
            {
                if ((this.ajs == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.orders_Pic_show_cut_long_name;
                    this.ajs = value;
                    object newValue = this.orders_Pic_show_cut_long_name;
                    this.OnPropertyChanged("orders_Pic_show_cut_long_name", oldValue, newValue);
                }
            }
        }

        public bool SQL_Rounding
        {
            get { return this.ajt; }
            set
            {
                if ((this.ajt == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SQL_Rounding;
                    this.ajt = value;
                    object newValue = this.SQL_Rounding;
                    this.OnPropertyChanged("SQL_Rounding", oldValue, newValue);
                }
            }
        }

        public bool OrdersDownloadPriceChange
        {
            get { return this.aju; }
            set
            {
                if ((this.aju == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrdersDownloadPriceChange;
                    this.aju = value;
                    object newValue = this.OrdersDownloadPriceChange;
                    this.OnPropertyChanged("OrdersDownloadPriceChange", oldValue, newValue);
                }
            }
        }

        public bool PucharseDianhuoOnlyQtqCorrctCheck
        {
            get { return this.ajv; }
            set
            {
                if ((this.ajv == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PucharseDianhuoOnlyQtqCorrctCheck;
                    this.ajv = value;
                    object newValue = this.PucharseDianhuoOnlyQtqCorrctCheck;
                    this.OnPropertyChanged("PucharseDianhuoOnlyQtqCorrctCheck", oldValue, newValue);
                }
            }
        }

        public bool DianHuoExpCSV
        {
            get { return this.ajw; }
            set
            {
                if ((this.ajw == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoExpCSV;
                    this.ajw = value;
                    object newValue = this.DianHuoExpCSV;
                    this.OnPropertyChanged("DianHuoExpCSV", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A string setting stored exactly as given. No path normalisation happens here, so "C:\x"
        /// and "c:\x" count as different values and both notify.
        /// </summary>
        public string DianHuoExpCSVPath
        {
            get { return this.ajx; }
            set
            {
                // Ordinal, case-sensitive comparison, even though Windows paths are
                // case-insensitive.
                if (string.Equals(this.ajx, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoExpCSVPath;
                    this.ajx = value;
                    object newValue = this.DianHuoExpCSVPath;
                    this.OnPropertyChanged("DianHuoExpCSVPath", oldValue, newValue);
                }
            }
        }

        public bool StockListFillByStorageLocation
        {
            get { return this.ajy; }
            set
            {
                if ((this.ajy == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.StockListFillByStorageLocation;
                    this.ajy = value;
                    object newValue = this.StockListFillByStorageLocation;
                    this.OnPropertyChanged("StockListFillByStorageLocation", oldValue, newValue);
                }
            }
        }

        public bool DianHuoOnlyDownloadOneSup
        {
            get { return this.ajz; }
            set
            {
                if ((this.ajz == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoOnlyDownloadOneSup;
                    this.ajz = value;
                    object newValue = this.DianHuoOnlyDownloadOneSup;
                    this.OnPropertyChanged("DianHuoOnlyDownloadOneSup", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Null and the empty string are different values here. Clearing this from null to the
        /// empty string still raises an event.
        /// </summary>
        public string DianHuoOnlyDownloadOneSupName
        {
            get { return this.aka; }
            set
            {
                if (string.Equals(this.aka, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoOnlyDownloadOneSupName;
                    this.aka = value;
                    object newValue = this.DianHuoOnlyDownloadOneSupName;
                    this.OnPropertyChanged("DianHuoOnlyDownloadOneSupName", oldValue, newValue);
                }
            }
        }

        public bool TimerUpdateP2P1095
        {
            get { return this.akb; }
            set
            {
                if ((this.akb == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.TimerUpdateP2P1095;
                    this.akb = value;
                    object newValue = this.TimerUpdateP2P1095;
                    this.OnPropertyChanged("TimerUpdateP2P1095", oldValue, newValue);
                }
            }
        }

        public bool ValeNoPrnSignaturestamp
        {
            get { return this.akc; }
            set
            {
                if ((this.akc == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ValeNoPrnSignaturestamp;
                    this.akc = value;
                    object newValue = this.ValeNoPrnSignaturestamp;
                    this.OnPropertyChanged("ValeNoPrnSignaturestamp", oldValue, newValue);
                }
            }
        }

        public bool dhTempPathC
        {
            get { return this.akd; }
            set
            {
                if ((this.akd == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.dhTempPathC;
                    this.akd = value;
                    object newValue = this.dhTempPathC;
                    this.OnPropertyChanged("dhTempPathC", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Stored verbatim. A trailing separator makes the value differ from the same path without
        /// one.
        /// </summary>
        public string A4PathStorageLocation
        {
            get { return this.ake; }
            set
            {
                if (string.Equals(this.ake, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.A4PathStorageLocation;
                    this.ake = value;
                    object newValue = this.A4PathStorageLocation;
                    this.OnPropertyChanged("A4PathStorageLocation", oldValue, newValue);
                }
            }
        }

        public bool SyncToLocal
        {
            get { return this.akf; }
            set
            {
                if ((this.akf == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SyncToLocal;
                    this.akf = value;
                    object newValue = this.SyncToLocal;
                    this.OnPropertyChanged("SyncToLocal", oldValue, newValue);
                }
            }
        }

        public bool TimerRefreshDiaohuodan
        {
            get { return this.akg; }
            set
            {
                if ((this.akg == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.TimerRefreshDiaohuodan;
                    this.akg = value;
                    object newValue = this.TimerRefreshDiaohuodan;
                    this.OnPropertyChanged("TimerRefreshDiaohuodan", oldValue, newValue);
                }
            }
        }

        public bool SalesNegativeQty
        {
            get { return this.akh; }
            set
            {
                if ((this.akh == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SalesNegativeQty;
                    this.akh = value;
                    object newValue = this.SalesNegativeQty;
                    this.OnPropertyChanged("SalesNegativeQty", oldValue, newValue);
                }
            }
        }

        public bool loadSyncSimple
        {
            get { return this.aki; }
            set
            {
                if ((this.aki == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.loadSyncSimple;
                    this.aki = value;
                    object newValue = this.loadSyncSimple;
                    this.OnPropertyChanged("loadSyncSimple", oldValue, newValue);
                }
            }
        }

        public bool ReportA4_withPayMode
        {
            get { return this.akj; }
            set
            {
                if ((this.akj == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ReportA4_withPayMode;
                    this.akj = value;
                    object newValue = this.ReportA4_withPayMode;
                    this.OnPropertyChanged("ReportA4_withPayMode", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Any string is accepted. The format text is not parsed or checked at assignment time.
        /// </summary>
        public string DirectImportFormat
        {
            get { return this.akk; }
            set
            {
                if (string.Equals(this.akk, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DirectImportFormat;
                    this.akk = value;
                    object newValue = this.DirectImportFormat;
                    this.OnPropertyChanged("DirectImportFormat", oldValue, newValue);
                }
            }
        }

        public bool DirectImportFormatCheck
        {
            get { return this.akl; }
            set
            {
                if ((this.akl == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DirectImportFormatCheck;
                    this.akl = value;
                    object newValue = this.DirectImportFormatCheck;
                    this.OnPropertyChanged("DirectImportFormatCheck", oldValue, newValue);
                }
            }
        }

        public bool SalesNegativeAddStar
        {
            get { return this.akm; }
            set
            {
                if ((this.akm == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SalesNegativeAddStar;
                    this.akm = value;
                    object newValue = this.SalesNegativeAddStar;
                    this.OnPropertyChanged("SalesNegativeAddStar", oldValue, newValue);
                }
            }
        }

        public bool product_must_selectone
        {
            get { return this.akn; }
            set
            {
                if ((this.akn == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.product_must_selectone;
                    this.akn = value;
                    object newValue = this.product_must_selectone;
                    this.OnPropertyChanged("product_must_selectone", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The connection string is stored and reported unchanged. Both the previous and the new
        /// full string are passed to every PropertyChanged listener.
        /// </summary>
        public string ConnectionStringORG
        {
            get { return this.ako; }
            set
            {
                // The comparison is ordinal over the whole string. Reordering the same key/value
                // pairs, or changing the case of a key, counts as a change and notifies.
                if (string.Equals(this.ako, value))
                {
                    return;
                }
                else
                {
                    // The old value is captured before the assignment so listeners can compare or
                    // revert to it.
                    object oldValue = this.ConnectionStringORG;
                    this.ako = value;
                    object newValue = this.ConnectionStringORG;
                    this.OnPropertyChanged("ConnectionStringORG", oldValue, newValue);
                }
            }
        }

        public bool ConnectionStringORGddns
        {
            get { return this.akp; }
            set
            {
                // A bool setting. Only a real flip is reported.
                if ((this.akp == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ConnectionStringORGddns;
                    this.akp = value;
                    object newValue = this.ConnectionStringORGddns;
                    this.OnPropertyChanged("ConnectionStringORGddns", oldValue, newValue);
                }
            }
        }

        public string ConnectionStringORGStr
        {
            get { return this.akq; }
            set
            {
                // Same ordinal, null-safe comparison as ConnectionStringORG. The text is neither
                // parsed nor validated here.
                if (string.Equals(this.akq, value))
                {
                    return;
                }
                else
                {
                    // The full old string is kept in the event arguments alongside the new one.
                    object oldValue = this.ConnectionStringORGStr;
                    this.akq = value;
                    object newValue = this.ConnectionStringORGStr;
                    this.OnPropertyChanged("ConnectionStringORGStr", oldValue, newValue);
                }
            }
        }

        public bool RemoteSyncPictureMd5
        {
            get { return this.akr; }
            set
            {
                if ((this.akr == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemoteSyncPictureMd5;
                    this.akr = value;
                    object newValue = this.RemoteSyncPictureMd5;
                    this.OnPropertyChanged("RemoteSyncPictureMd5", oldValue, newValue);
                }
            }
        }

        public bool RopaPlusUseCodeName
        {
            get { return this.aks; }
            set
            {
                if ((this.aks == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RopaPlusUseCodeName;
                    this.aks = value;
                    object newValue = this.RopaPlusUseCodeName;
                    this.OnPropertyChanged("RopaPlusUseCodeName", oldValue, newValue);
                }
            }
        }

        public bool CheckBoxFixYDiscount
        {
            get { return this.akt; }
            set
            {
                if ((this.akt == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.CheckBoxFixYDiscount;
                    this.akt = value;
                    object newValue = this.CheckBoxFixYDiscount;
                    this.OnPropertyChanged("CheckBoxFixYDiscount", oldValue, newValue);
                }
            }
        }

        public string ProductsPicPathExp
        {
            get { return this.aku; }
            set
            {
                // A path-like value stored as given. Comparison is case-sensitive and ordinal.
                if (string.Equals(this.aku, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductsPicPathExp;
                    this.aku = value;
                    object newValue = this.ProductsPicPathExp;
                    this.OnPropertyChanged("ProductsPicPathExp", oldValue, newValue);
                }
            }
        }

        public string DianHuoFTP2
        {
            get { return this.akv; }
            set
            {
                // A string setting with the same rules: null-safe and ordinal, and two nulls count
                // as equal.
                if (string.Equals(this.akv, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoFTP2;
                    this.akv = value;
                    object newValue = this.DianHuoFTP2;
                    this.OnPropertyChanged("DianHuoFTP2", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Only a change of state notifies. The threshold in the name is not enforced by this
        /// property.
        /// </summary>
        public bool OrdersDisableColorSplitWhenMoreThen40Lines
        {
            get { return this.akw; }
            set
            {
                if ((this.akw == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrdersDisableColorSplitWhenMoreThen40Lines;
                    this.akw = value;
                    object newValue = this.OrdersDisableColorSplitWhenMoreThen40Lines;
                    this.OnPropertyChanged("OrdersDisableColorSplitWhenMoreThen40Lines", oldValue, newValue);
                }
            }
        }

        public bool StockListFillByStorageLocationPhoto
        {
            get { return this.akx; }
            set
            {
                // A bool compared by value, so repeated writes are silent.
                if ((this.akx == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.StockListFillByStorageLocationPhoto;
                    this.akx = value;
                    object newValue = this.StockListFillByStorageLocationPhoto;
                    this.OnPropertyChanged("StockListFillByStorageLocationPhoto", oldValue, newValue);
                }
            }
        }
    }
}
