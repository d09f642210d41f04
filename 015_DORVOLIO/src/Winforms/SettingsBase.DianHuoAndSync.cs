/*
 * Holds a group of settings on SettingsBase as properties, each backed by its own
 * underscore-prefixed field. Each setter compares the incoming value with the field and returns
 * without any call when they match. Otherwise it boxes the current value, stores the new one,
 * reads it back through the getter and passes the property's name with both values to the class's
 * three-argument OnPropertyChanged. No setter reads or writes another property, so the order of
 * assignments never matters and a write never reports a change for any property but its own. The
 * class declares INotifyPropertyChanged, whose contract is a PropertyChanged event.
 */
using System.ComponentModel;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {
        public bool RemoteSyncDto
        {
            get { return this._RemoteSyncDto; }
            set
            {
                // The early return keeps repeated writes silent. Assigning false to RemoteSyncDto
                // while it already holds false leaves the field alone and skips OnPropertyChanged,
                // so writing back an unchanged value produces no notification.
                if ((this._RemoteSyncDto == value))
                {
                    return;
                }
                else
                {
                    // The current value is read and boxed before the field is overwritten. Because
                    // bool is a value type, the box is an independent copy, so oldValue still
                    // holds false after the assignment that follows. Moving this line below the
                    // assignment would make oldValue equal newValue.
                    object oldValue = this.RemoteSyncDto;
                    // The field is assigned before the notification, so any code reached from
                    // OnPropertyChanged that reads RemoteSyncDto already sees the new value.
                    this._RemoteSyncDto = value;
                    // newValue is taken through the getter rather than from value. The getter
                    // returns the field unchanged, so a write of true over false passes the pair
                    // (false, true).
                    object newValue = this.RemoteSyncDto;
                    // The name is a string literal that matches the property name exactly, casing
                    // included. It is the only thing tying this notification to RemoteSyncDto, so
                    // renaming the property leaves the literal as it was.
                    this.OnPropertyChanged("RemoteSyncDto", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// remoteEnforceSyncCataSup starts with a lowercase letter, and its setter passes that
        /// exact spelling to OnPropertyChanged. A case-sensitive match against
        /// "RemoteEnforceSyncCataSup" would not find it.
        /// </summary>
        public bool remoteEnforceSyncCataSup
        {
            get { return this._remoteEnforceSyncCataSup; }
            set
            {
                if ((this._remoteEnforceSyncCataSup == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.remoteEnforceSyncCataSup;
                    this._remoteEnforceSyncCataSup = value;
                    object newValue = this.remoteEnforceSyncCataSup;
                    this.OnPropertyChanged("remoteEnforceSyncCataSup", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Any string is accepted here, including null, empty or whitespace. The setter does no
        /// trimming or format check on the server value.
        /// </summary>
        public string RemoteServer
        {
            get { return this._RemoteServer; }
            set
            {
                // The static string.Equals is ordinal and case-sensitive and accepts null on
                // either side. Null to null returns early. Null to "" counts as a change and
                // notifies with oldValue null. "A" to "a" also notifies.
                if (string.Equals(this._RemoteServer, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemoteServer;
                    this._RemoteServer = value;
                    object newValue = this.RemoteServer;
                    this.OnPropertyChanged("RemoteServer", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Both the previous and the new DianHuopw strings are handed to OnPropertyChanged as they
        /// are, so whatever handles that call receives the full text of each.
        /// </summary>
        public string DianHuopw
        {
            get { return this._DianHuopw; }
            set
            {
                if (string.Equals(this._DianHuopw, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuopw;
                    this._DianHuopw = value;
                    object newValue = this.DianHuopw;
                    this.OnPropertyChanged("DianHuopw", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// For a bool property, only two transitions reach OnPropertyChanged: false to true and
        /// true to false. Every other write returns at the equality test.
        /// </summary>
        public bool OrderReturnToPrepago
        {
            get { return this._OrderReturnToPrepago; }
            set
            {
                if ((this._OrderReturnToPrepago == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderReturnToPrepago;
                    this._OrderReturnToPrepago = value;
                    object newValue = this.OrderReturnToPrepago;
                    this.OnPropertyChanged("OrderReturnToPrepago", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// DianHuoPublicShow, DianHuoPublicShowFamily and DianHuoPublicShowStatus each keep their
        /// own field. Switching DianHuoPublicShow off leaves the other two unchanged and sends a
        /// notification for DianHuoPublicShow only.
        /// </summary>
        public bool DianHuoPublicShow
        {
            get { return this._DianHuoPublicShow; }
            set
            {
                if ((this._DianHuoPublicShow == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoPublicShow;
                    this._DianHuoPublicShow = value;
                    object newValue = this.DianHuoPublicShow;
                    this.OnPropertyChanged("DianHuoPublicShow", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Setting DianHuoPublicShowFamily to true while DianHuoPublicShow is false is accepted,
        /// because no setter here checks one flag against another.
        /// </summary>
        public bool DianHuoPublicShowFamily
        {
            get { return this._DianHuoPublicShowFamily; }
            set
            {
                if ((this._DianHuoPublicShowFamily == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoPublicShowFamily;
                    this._DianHuoPublicShowFamily = value;
                    object newValue = this.DianHuoPublicShowFamily;
                    this.OnPropertyChanged("DianHuoPublicShowFamily", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// oldValue and newValue are typed object, so OnPropertyChanged receives boxed bools here,
        /// for example (true, false) when the flag is cleared.
        /// </summary>
        public bool DianHuoPublicShowStatus
        {
            get { return this._DianHuoPublicShowStatus; }
            set
            {
                if ((this._DianHuoPublicShowStatus == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoPublicShowStatus;
                    this._DianHuoPublicShowStatus = value;
                    object newValue = this.DianHuoPublicShowStatus;
                    this.OnPropertyChanged("DianHuoPublicShowStatus", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// dhZIP is lowercase-first, and its literal keeps that spelling. The getter returns the
        /// stored field directly, with no fallback value.
        /// </summary>
        public bool dhZIP
        {
            get { return this._dhZIP; }
            set
            {
                if ((this._dhZIP == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.dhZIP;
                    this._dhZIP = value;
                    object newValue = this.dhZIP;
                    this.OnPropertyChanged("dhZIP", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Any decimal is stored, including zero and negative values. The setter imposes no range.
        /// </summary>
        public decimal dhSyncPollInterval
        {
            get { return this._dhSyncPollInterval; }
            set
            {
                // Decimal equality compares numeric value and ignores scale. With 5.0 stored,
                // writing 5.00 returns here, and the field keeps 5.0, which still formats as "5.0"
                // rather than "5.00".
                if ((this._dhSyncPollInterval == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.dhSyncPollInterval;
                    this._dhSyncPollInterval = value;
                    object newValue = this.dhSyncPollInterval;
                    this.OnPropertyChanged("dhSyncPollInterval", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Leading and trailing spaces count. Changing "7" to "7 " fails the ordinal comparison and
        /// notifies, even though the two can look alike in a text box.
        /// </summary>
        public string DianHuoEmpID
        {
            get { return this._DianHuoEmpID; }
            set
            {
                if (string.Equals(this._DianHuoEmpID, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoEmpID;
                    this._DianHuoEmpID = value;
                    object newValue = this.DianHuoEmpID;
                    this.OnPropertyChanged("DianHuoEmpID", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The address text is stored as given, with no format check. The comparison is
        /// case-sensitive, so a change only in letter case is reported as a change.
        /// </summary>
        public string DianHuotextWebEmailAddress
        {
            get { return this._DianHuotextWebEmailAddress; }
            set
            {
                if (string.Equals(this._DianHuotextWebEmailAddress, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuotextWebEmailAddress;
                    this._DianHuotextWebEmailAddress = value;
                    object newValue = this.DianHuotextWebEmailAddress;
                    this.OnPropertyChanged("DianHuotextWebEmailAddress", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The number of notifications equals the number of actual flips. Starting from false, the
        /// writes true, true, false give two calls to OnPropertyChanged.
        /// </summary>
        public bool DianHuoFtpOrder
        {
            get { return this._DianHuoFtpOrder; }
            set
            {
                if ((this._DianHuoFtpOrder == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoFtpOrder;
                    this._DianHuoFtpOrder = value;
                    object newValue = this.DianHuoFtpOrder;
                    this.OnPropertyChanged("DianHuoFtpOrder", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Reading OrderTopSaleCheckBoxNoCombo has no side effects: the getter neither notifies nor
        /// changes any state.
        /// </summary>
        public bool OrderTopSaleCheckBoxNoCombo
        {
            get { return this._OrderTopSaleCheckBoxNoCombo; }
            set
            {
                if ((this._OrderTopSaleCheckBoxNoCombo == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderTopSaleCheckBoxNoCombo;
                    this._OrderTopSaleCheckBoxNoCombo = value;
                    object newValue = this.OrderTopSaleCheckBoxNoCombo;
                    this.OnPropertyChanged("OrderTopSaleCheckBoxNoCombo", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Setting PrinterPiSerial to null while it holds text notifies with newValue null. Writing
        /// null again afterwards returns early, because string.Equals(null, null) is true.
        /// </summary>
        public string PrinterPiSerial
        {
            get { return this._PrinterPiSerial; }
            set
            {
                if (string.Equals(this._PrinterPiSerial, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PrinterPiSerial;
                    this._PrinterPiSerial = value;
                    object newValue = this.PrinterPiSerial;
                    this.OnPropertyChanged("PrinterPiSerial", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// OrderStopDoubleUnits and OrderStopUse3Units are independent bools. Both may be true at
        /// once, since neither setter reads the other.
        /// </summary>
        public bool OrderStopDoubleUnits
        {
            get { return this._OrderStopDoubleUnits; }
            set
            {
                if ((this._OrderStopDoubleUnits == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderStopDoubleUnits;
                    this._OrderStopDoubleUnits = value;
                    object newValue = this.OrderStopDoubleUnits;
                    this.OnPropertyChanged("OrderStopDoubleUnits", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The digit is part of the notified literal "OrderStopUse3Units", which matches the
        /// property name character for character.
        /// </summary>
        public bool OrderStopUse3Units
        {
            get { return this._OrderStopUse3Units; }
            set
            {
                if ((this._OrderStopUse3Units == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrderStopUse3Units;
                    this._OrderStopUse3Units = value;
                    object newValue = this.OrderStopUse3Units;
                    this.OnPropertyChanged("OrderStopUse3Units", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The setter stores the string reference it is given. Strings are immutable, so the
        /// reference kept in oldValue still shows the earlier text after the field is replaced.
        /// </summary>
        public string PrinterForNetwork
        {
            get { return this._PrinterForNetwork; }
            set
            {
                if (string.Equals(this._PrinterForNetwork, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PrinterForNetwork;
                    this._PrinterForNetwork = value;
                    object newValue = this.PrinterForNetwork;
                    this.OnPropertyChanged("PrinterForNetwork", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// oldValue is captured through the property rather than the field, so it reflects exactly
        /// what a caller would have read just before the write.
        /// </summary>
        public bool RemindUseParking
        {
            get { return this._RemindUseParking; }
            set
            {
                if ((this._RemindUseParking == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemindUseParking;
                    this._RemindUseParking = value;
                    object newValue = this.RemindUseParking;
                    this.OnPropertyChanged("RemindUseParking", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Boxing old and new values allocates on every real change but not on an unchanged write,
        /// because the early return comes first.
        /// </summary>
        public bool RemindTicketUseReq
        {
            get { return this._RemindTicketUseReq; }
            set
            {
                if ((this._RemindTicketUseReq == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemindTicketUseReq;
                    this._RemindTicketUseReq = value;
                    object newValue = this.RemindTicketUseReq;
                    this.OnPropertyChanged("RemindTicketUseReq", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// An empty string and null are distinct here. Clearing from null to "" fires a
        /// notification with oldValue null and newValue empty.
        /// </summary>
        public string Sys_Default_ReqName
        {
            get { return this._Sys_Default_ReqName; }
            set
            {
                if (string.Equals(this._Sys_Default_ReqName, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.Sys_Default_ReqName;
                    this._Sys_Default_ReqName = value;
                    object newValue = this.Sys_Default_ReqName;
                    this.OnPropertyChanged("Sys_Default_ReqName", oldValue, newValue);
                }
            }
        }

        public int LxxpFormat
        {
            get { return this._LxxpFormat; }
            set
            {
                // This is plain int equality. Every int is accepted, negatives and zero included,
                // and a write of 3 over 3 returns with no notification.
                if ((this._LxxpFormat == value))
                {
                    return;
                }
                else
                {
                    // The int is boxed into oldValue, so OnPropertyChanged receives an object
                    // whose runtime type is Int32.
                    object oldValue = this.LxxpFormat;
                    this._LxxpFormat = value;
                    object newValue = this.LxxpFormat;
                    this.OnPropertyChanged("LxxpFormat", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Sys_Default_BaseName has its own field, separate from Sys_Default_ReqName, so changing
        /// one never notifies for the other.
        /// </summary>
        public string Sys_Default_BaseName
        {
            get { return this._Sys_Default_BaseName; }
            set
            {
                if (string.Equals(this._Sys_Default_BaseName, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.Sys_Default_BaseName;
                    this._Sys_Default_BaseName = value;
                    object newValue = this.Sys_Default_BaseName;
                    this.OnPropertyChanged("Sys_Default_BaseName", oldValue, newValue);
                }
            }
        }

        public decimal ticket_qty_length
        {
            get { return this._ticket_qty_length; }
            set
            {
                // The comparison is numeric, so 10 and 10.000 count as equal and the second write
                // is ignored. Fractional and negative values are stored unchanged, with no
                // rounding to a whole number.
                if ((this._ticket_qty_length == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ticket_qty_length;
                    this._ticket_qty_length = value;
                    object newValue = this.ticket_qty_length;
                    this.OnPropertyChanged("ticket_qty_length", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The setter does nothing beyond recording the flag and notifying. Any effect of the flag
        /// lies with code that reads it.
        /// </summary>
        public bool PucharseDirectUpdateStock
        {
            get { return this._PucharseDirectUpdateStock; }
            set
            {
                if ((this._PucharseDirectUpdateStock == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PucharseDirectUpdateStock;
                    this._PucharseDirectUpdateStock = value;
                    object newValue = this.PucharseDirectUpdateStock;
                    this.OnPropertyChanged("PucharseDirectUpdateStock", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// OnlyReadQuantityExceptManager, OnlyReadUnitPriceExceptManager and
        /// OnlyReadDiscountExceptManager are set one at a time. Assigning all three produces up to
        /// three separate OnPropertyChanged calls, one for each flag that actually changes.
        /// </summary>
        public bool OnlyReadQuantityExceptManager
        {
            get { return this._OnlyReadQuantityExceptManager; }
            set
            {
                if ((this._OnlyReadQuantityExceptManager == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OnlyReadQuantityExceptManager;
                    this._OnlyReadQuantityExceptManager = value;
                    object newValue = this.OnlyReadQuantityExceptManager;
                    this.OnPropertyChanged("OnlyReadQuantityExceptManager", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// No role or user check happens in this setter. Any holder of the SettingsBase instance
        /// can change the flag.
        /// </summary>
        public bool OnlyReadUnitPriceExceptManager
        {
            get { return this._OnlyReadUnitPriceExceptManager; }
            set
            {
                if ((this._OnlyReadUnitPriceExceptManager == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OnlyReadUnitPriceExceptManager;
                    this._OnlyReadUnitPriceExceptManager = value;
                    object newValue = this.OnlyReadUnitPriceExceptManager;
                    this.OnPropertyChanged("OnlyReadUnitPriceExceptManager", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Neither the getter nor the setter supplies a default. The property starts from whatever
        /// the field holds when it is first read.
        /// </summary>
        public bool OnlyReadDiscountExceptManager
        {
            get { return this._OnlyReadDiscountExceptManager; }
            set
            {
                if ((this._OnlyReadDiscountExceptManager == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OnlyReadDiscountExceptManager;
                    this._OnlyReadDiscountExceptManager = value;
                    object newValue = this.OnlyReadDiscountExceptManager;
                    this.OnPropertyChanged("OnlyReadDiscountExceptManager", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The underscore is kept in the notified literal "ReportA4_withSuggestedRetailPrice", so
        /// the name passed on equals the property name exactly.
        /// </summary>
        public bool ReportA4_withSuggestedRetailPrice
        {
            get { return this._ReportA4_withSuggestedRetailPrice; }
            set
            {
                if ((this._ReportA4_withSuggestedRetailPrice == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ReportA4_withSuggestedRetailPrice;
                    this._ReportA4_withSuggestedRetailPrice = value;
                    object newValue = this.ReportA4_withSuggestedRetailPrice;
                    this.OnPropertyChanged("ReportA4_withSuggestedRetailPrice", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// ShowLineNumberOrder and ShowLineNumberPucharse are separate switches. Toggling one
        /// leaves the other untouched and sends no notification for it.
        /// </summary>
        public bool ShowLineNumberOrder
        {
            get { return this._ShowLineNumberOrder; }
            set
            {
                if ((this._ShowLineNumberOrder == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ShowLineNumberOrder;
                    this._ShowLineNumberOrder = value;
                    object newValue = this.ShowLineNumberOrder;
                    this.OnPropertyChanged("ShowLineNumberOrder", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Each real toggle calls OnPropertyChanged once, synchronously inside the setter, so the
        /// setter does not return until that call has finished.
        /// </summary>
        public bool ShowLineNumberPucharse
        {
            get { return this._ShowLineNumberPucharse; }
            set
            {
                if ((this._ShowLineNumberPucharse == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ShowLineNumberPucharse;
                    this._ShowLineNumberPucharse = value;
                    object newValue = this.ShowLineNumberPucharse;
                    this.OnPropertyChanged("ShowLineNumberPucharse", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// If OnPropertyChanged throws, the exception leaves this setter after the field was
        /// already assigned, so isDSdebug keeps the new value.
        /// </summary>
        public bool isDSdebug
        {
            get { return this._isDSdebug; }
            set
            {
                if ((this._isDSdebug == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.isDSdebug;
                    this._isDSdebug = value;
                    object newValue = this.isDSdebug;
                    this.OnPropertyChanged("isDSdebug", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// SyncOrders is a decimal, not a bool, so values such as 0, 1 or 2.5 are all stored as
        /// given. Only a numerically equal write, such as 2.50 over 2.5, is skipped.
        /// </summary>
        public decimal SyncOrders
        {
            get { return this._SyncOrders; }
            set
            {
                if ((this._SyncOrders == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SyncOrders;
                    this._SyncOrders = value;
                    object newValue = this.SyncOrders;
                    this.OnPropertyChanged("SyncOrders", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// ProductList_Name2, ProductList_StorageLocation and ProductList_Tax are three independent
        /// flags, with separate fields and separate notifications.
        /// </summary>
        public bool ProductList_Name2
        {
            get { return this._ProductList_Name2; }
            set
            {
                if ((this._ProductList_Name2 == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductList_Name2;
                    this._ProductList_Name2 = value;
                    object newValue = this.ProductList_Name2;
                    this.OnPropertyChanged("ProductList_Name2", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// If the field was false, writing true twice in a row sends exactly one notification, from
        /// the first write.
        /// </summary>
        public bool ProductList_StorageLocation
        {
            get { return this._ProductList_StorageLocation; }
            set
            {
                if ((this._ProductList_StorageLocation == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductList_StorageLocation;
                    this._ProductList_StorageLocation = value;
                    object newValue = this.ProductList_StorageLocation;
                    this.OnPropertyChanged("ProductList_StorageLocation", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A write from inside OnPropertyChanged that sets ProductList_Tax back to false while the
        /// change to true is being handled would run this setter again and produce a second, nested
        /// notification.
        /// </summary>
        public bool ProductList_Tax
        {
            get { return this._ProductList_Tax; }
            set
            {
                if ((this._ProductList_Tax == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductList_Tax;
                    this._ProductList_Tax = value;
                    object newValue = this.ProductList_Tax;
                    this.OnPropertyChanged("ProductList_Tax", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// SyncProducts matches SyncOrders in type and behaviour but keeps its own field. Setting
        /// SyncProducts to 3 leaves SyncOrders as it was.
        /// </summary>
        public decimal SyncProducts
        {
            get { return this._SyncProducts; }
            set
            {
                if ((this._SyncProducts == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SyncProducts;
                    this._SyncProducts = value;
                    object newValue = this.SyncProducts;
                    this.OnPropertyChanged("SyncProducts", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The lowercase, underscored name is reproduced exactly in the literal. A listener that
        /// compares names has to use this same form.
        /// </summary>
        public bool orders_Pic_show_cut_long_name
        {
            get { return this._orders_Pic_show_cut_long_name; }
            set
            {
                if ((this._orders_Pic_show_cut_long_name == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.orders_Pic_show_cut_long_name;
                    this._orders_Pic_show_cut_long_name = value;
                    object newValue = this.orders_Pic_show_cut_long_name;
                    this.OnPropertyChanged("orders_Pic_show_cut_long_name", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The setter only records the flag and does no rounding itself. A change is reported once
        /// per flip.
        /// </summary>
        public bool SQL_Rounding
        {
            get { return this._SQL_Rounding; }
            set
            {
                if ((this._SQL_Rounding == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SQL_Rounding;
                    this._SQL_Rounding = value;
                    object newValue = this.SQL_Rounding;
                    this.OnPropertyChanged("SQL_Rounding", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The equality test comes before any other work, so an unchanged write costs only one
        /// comparison.
        /// </summary>
        public bool OrdersDownloadPriceChange
        {
            get { return this._OrdersDownloadPriceChange; }
            set
            {
                if ((this._OrdersDownloadPriceChange == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrdersDownloadPriceChange;
                    this._OrdersDownloadPriceChange = value;
                    object newValue = this.OrdersDownloadPriceChange;
                    this.OnPropertyChanged("OrdersDownloadPriceChange", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// No other member is read in this setter, so the flag can be changed at any time without
        /// first setting a related value.
        /// </summary>
        public bool PucharseDianhuoOnlyQtqCorrctCheck
        {
            get { return this._PucharseDianhuoOnlyQtqCorrctCheck; }
            set
            {
                if ((this._PucharseDianhuoOnlyQtqCorrctCheck == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.PucharseDianhuoOnlyQtqCorrctCheck;
                    this._PucharseDianhuoOnlyQtqCorrctCheck = value;
                    object newValue = this.PucharseDianhuoOnlyQtqCorrctCheck;
                    this.OnPropertyChanged("PucharseDianhuoOnlyQtqCorrctCheck", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// DianHuoExpCSV can be set to true while DianHuoExpCSVPath is null or empty, because
        /// neither setter checks the other.
        /// </summary>
        public bool DianHuoExpCSV
        {
            get { return this._DianHuoExpCSV; }
            set
            {
                if ((this._DianHuoExpCSV == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoExpCSV;
                    this._DianHuoExpCSV = value;
                    object newValue = this.DianHuoExpCSV;
                    this.OnPropertyChanged("DianHuoExpCSV", oldValue, newValue);
                }
            }
        }

        public string DianHuoExpCSVPath
        {
            get { return this._DianHuoExpCSVPath; }
            set
            {
                // The path is compared ordinally, so "C:\x" and "c:\x" count as different and a
                // change in letter case alone notifies. Nothing checks that the path exists.
                if (string.Equals(this._DianHuoExpCSVPath, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoExpCSVPath;
                    this._DianHuoExpCSVPath = value;
                    object newValue = this.DianHuoExpCSVPath;
                    this.OnPropertyChanged("DianHuoExpCSVPath", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// StockListFillByStorageLocation is independent of StockListFillByStorageLocationPhoto.
        /// Each has its own field, equality test and notified name.
        /// </summary>
        public bool StockListFillByStorageLocation
        {
            get { return this._StockListFillByStorageLocation; }
            set
            {
                if ((this._StockListFillByStorageLocation == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.StockListFillByStorageLocation;
                    this._StockListFillByStorageLocation = value;
                    object newValue = this.StockListFillByStorageLocation;
                    this.OnPropertyChanged("StockListFillByStorageLocation", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Switching DianHuoOnlyDownloadOneSup off does not clear DianHuoOnlyDownloadOneSupName,
        /// which keeps its last value.
        /// </summary>
        public bool DianHuoOnlyDownloadOneSup
        {
            get { return this._DianHuoOnlyDownloadOneSup; }
            set
            {
                if ((this._DianHuoOnlyDownloadOneSup == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoOnlyDownloadOneSup;
                    this._DianHuoOnlyDownloadOneSup = value;
                    object newValue = this.DianHuoOnlyDownloadOneSup;
                    this.OnPropertyChanged("DianHuoOnlyDownloadOneSup", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The name may be set while the flag is false. It is compared ordinally, so "ABC"
        /// replacing "abc" notifies.
        /// </summary>
        public string DianHuoOnlyDownloadOneSupName
        {
            get { return this._DianHuoOnlyDownloadOneSupName; }
            set
            {
                if (string.Equals(this._DianHuoOnlyDownloadOneSupName, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoOnlyDownloadOneSupName;
                    this._DianHuoOnlyDownloadOneSupName = value;
                    object newValue = this.DianHuoOnlyDownloadOneSupName;
                    this.OnPropertyChanged("DianHuoOnlyDownloadOneSupName", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// This value changes only through the setter's assignment. The getter returns the field
        /// without computing anything.
        /// </summary>
        public bool TimerUpdateP2P1095
        {
            get { return this._TimerUpdateP2P1095; }
            set
            {
                if ((this._TimerUpdateP2P1095 == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.TimerUpdateP2P1095;
                    this._TimerUpdateP2P1095 = value;
                    object newValue = this.TimerUpdateP2P1095;
                    this.OnPropertyChanged("TimerUpdateP2P1095", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A repeated write of the same value is dropped before boxing. A caller that writes every
        /// flag on save therefore produces notifications only for flags whose value differs.
        /// </summary>
        public bool ValeNoPrnSignaturestamp
        {
            get { return this._ValeNoPrnSignaturestamp; }
            set
            {
                if ((this._ValeNoPrnSignaturestamp == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ValeNoPrnSignaturestamp;
                    this._ValeNoPrnSignaturestamp = value;
                    object newValue = this.ValeNoPrnSignaturestamp;
                    this.OnPropertyChanged("ValeNoPrnSignaturestamp", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Despite Path in its name, this is a bool compared with ==, so only true and false are
        /// possible.
        /// </summary>
        public bool dhTempPathC
        {
            get { return this._dhTempPathC; }
            set
            {
                if ((this._dhTempPathC == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.dhTempPathC;
                    this._dhTempPathC = value;
                    object newValue = this.dhTempPathC;
                    this.OnPropertyChanged("dhTempPathC", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The path string is stored without normalisation. A trailing separator or different
        /// casing makes it a different value and triggers a notification.
        /// </summary>
        public string A4PathStorageLocation
        {
            get { return this._A4PathStorageLocation; }
            set
            {
                if (string.Equals(this._A4PathStorageLocation, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.A4PathStorageLocation;
                    this._A4PathStorageLocation = value;
                    object newValue = this.A4PathStorageLocation;
                    this.OnPropertyChanged("A4PathStorageLocation", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Setting SyncToLocal changes only this flag. RemoteSyncDto and the other sync-named
        /// properties keep their values.
        /// </summary>
        public bool SyncToLocal
        {
            get { return this._SyncToLocal; }
            set
            {
                if ((this._SyncToLocal == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SyncToLocal;
                    this._SyncToLocal = value;
                    object newValue = this.SyncToLocal;
                    this.OnPropertyChanged("SyncToLocal", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The setter only stores and reports the flag. Neither the getter nor the setter starts or
        /// stops a timer.
        /// </summary>
        public bool TimerRefreshDiaohuodan
        {
            get { return this._TimerRefreshDiaohuodan; }
            set
            {
                if ((this._TimerRefreshDiaohuodan == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.TimerRefreshDiaohuodan;
                    this._TimerRefreshDiaohuodan = value;
                    object newValue = this.TimerRefreshDiaohuodan;
                    this.OnPropertyChanged("TimerRefreshDiaohuodan", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// SalesNegativeQty and SalesNegativeAddStar are unlinked. SalesNegativeAddStar may be true
        /// while SalesNegativeQty is false, and no setter corrects that.
        /// </summary>
        public bool SalesNegativeQty
        {
            get { return this._SalesNegativeQty; }
            set
            {
                if ((this._SalesNegativeQty == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SalesNegativeQty;
                    this._SalesNegativeQty = value;
                    object newValue = this.SalesNegativeQty;
                    this.OnPropertyChanged("SalesNegativeQty", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// loadSyncSimple is lowercase-first like dhZIP, and its setter follows the same compare,
        /// box, assign and notify steps as the other bools.
        /// </summary>
        public bool loadSyncSimple
        {
            get { return this._loadSyncSimple; }
            set
            {
                if ((this._loadSyncSimple == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.loadSyncSimple;
                    this._loadSyncSimple = value;
                    object newValue = this.loadSyncSimple;
                    this.OnPropertyChanged("loadSyncSimple", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// ReportA4_withPayMode is independent of ReportA4_withSuggestedRetailPrice. The two may be
        /// set in any combination, and each produces its own notification.
        /// </summary>
        public bool ReportA4_withPayMode
        {
            get { return this._ReportA4_withPayMode; }
            set
            {
                if ((this._ReportA4_withPayMode == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ReportA4_withPayMode;
                    this._ReportA4_withPayMode = value;
                    object newValue = this.ReportA4_withPayMode;
                    this.OnPropertyChanged("ReportA4_withPayMode", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Any text is accepted as the format, including null. Nothing parses or validates it when
        /// it is set, so an unusable value is stored just like a usable one.
        /// </summary>
        public string DirectImportFormat
        {
            get { return this._DirectImportFormat; }
            set
            {
                if (string.Equals(this._DirectImportFormat, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DirectImportFormat;
                    this._DirectImportFormat = value;
                    object newValue = this.DirectImportFormat;
                    this.OnPropertyChanged("DirectImportFormat", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Setting DirectImportFormatCheck does not look at DirectImportFormat, so true can be
        /// stored while the format string is empty.
        /// </summary>
        public bool DirectImportFormatCheck
        {
            get { return this._DirectImportFormatCheck; }
            set
            {
                if ((this._DirectImportFormatCheck == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DirectImportFormatCheck;
                    this._DirectImportFormatCheck = value;
                    object newValue = this.DirectImportFormatCheck;
                    this.OnPropertyChanged("DirectImportFormatCheck", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// A change to SalesNegativeAddStar is announced under its own name only. Nothing notifies
        /// for SalesNegativeQty at the same time.
        /// </summary>
        public bool SalesNegativeAddStar
        {
            get { return this._SalesNegativeAddStar; }
            set
            {
                if ((this._SalesNegativeAddStar == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.SalesNegativeAddStar;
                    this._SalesNegativeAddStar = value;
                    object newValue = this.SalesNegativeAddStar;
                    this.OnPropertyChanged("SalesNegativeAddStar", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The setter enforces no selection rule itself. It only records and reports the flag.
        /// </summary>
        public bool product_must_selectone
        {
            get { return this._product_must_selectone; }
            set
            {
                if ((this._product_must_selectone == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.product_must_selectone;
                    this._product_must_selectone = value;
                    object newValue = this.product_must_selectone;
                    this.OnPropertyChanged("product_must_selectone", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The whole connection string is kept as one string and compared ordinally, so reordering
        /// its parts or changing letter case counts as a change. Both the full old and new strings
        /// are passed to OnPropertyChanged.
        /// </summary>
        public string ConnectionStringORG
        {
            get { return this._ConnectionStringORG; }
            set
            {
                if (string.Equals(this._ConnectionStringORG, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ConnectionStringORG;
                    this._ConnectionStringORG = value;
                    object newValue = this.ConnectionStringORG;
                    this.OnPropertyChanged("ConnectionStringORG", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// This bool sits beside the two string properties, and setting it changes neither
        /// ConnectionStringORG nor ConnectionStringORGStr.
        /// </summary>
        public bool ConnectionStringORGddns
        {
            get { return this._ConnectionStringORGddns; }
            set
            {
                if ((this._ConnectionStringORGddns == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ConnectionStringORGddns;
                    this._ConnectionStringORGddns = value;
                    object newValue = this.ConnectionStringORGddns;
                    this.OnPropertyChanged("ConnectionStringORGddns", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// ConnectionStringORGStr has its own field and is not derived from ConnectionStringORG.
        /// The two can hold different text, and each notifies separately.
        /// </summary>
        public string ConnectionStringORGStr
        {
            get { return this._ConnectionStringORGStr; }
            set
            {
                if (string.Equals(this._ConnectionStringORGStr, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ConnectionStringORGStr;
                    this._ConnectionStringORGStr = value;
                    object newValue = this.ConnectionStringORGStr;
                    this.OnPropertyChanged("ConnectionStringORGStr", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// This is only a flag; the setter computes no hash itself.
        /// </summary>
        public bool RemoteSyncPictureMd5
        {
            get { return this._RemoteSyncPictureMd5; }
            set
            {
                if ((this._RemoteSyncPictureMd5 == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RemoteSyncPictureMd5;
                    this._RemoteSyncPictureMd5 = value;
                    object newValue = this.RemoteSyncPictureMd5;
                    this.OnPropertyChanged("RemoteSyncPictureMd5", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The getter returns the field without any check or fallback. The setter stores and
        /// reports the value like the other bools.
        /// </summary>
        public bool RopaPlusUseCodeName
        {
            get { return this._RopaPlusUseCodeName; }
            set
            {
                if ((this._RopaPlusUseCodeName == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.RopaPlusUseCodeName;
                    this._RopaPlusUseCodeName = value;
                    object newValue = this.RopaPlusUseCodeName;
                    this.OnPropertyChanged("RopaPlusUseCodeName", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Nothing here ties this property to a control. It is an ordinary bool setting that
        /// notifies on each flip.
        /// </summary>
        public bool CheckBoxFixYDiscount
        {
            get { return this._CheckBoxFixYDiscount; }
            set
            {
                if ((this._CheckBoxFixYDiscount == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.CheckBoxFixYDiscount;
                    this._CheckBoxFixYDiscount = value;
                    object newValue = this.CheckBoxFixYDiscount;
                    this.OnPropertyChanged("CheckBoxFixYDiscount", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Assigning the same text again, even from a different string instance, returns early,
        /// because string.Equals compares contents, not references.
        /// </summary>
        public string ProductsPicPathExp
        {
            get { return this._ProductsPicPathExp; }
            set
            {
                if (string.Equals(this._ProductsPicPathExp, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.ProductsPicPathExp;
                    this._ProductsPicPathExp = value;
                    object newValue = this.ProductsPicPathExp;
                    this.OnPropertyChanged("ProductsPicPathExp", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Because comparison is by content, a new string with identical characters is not a
        /// change, but a value that differs only by a trailing slash is.
        /// </summary>
        public string DianHuoFTP2
        {
            get { return this._DianHuoFTP2; }
            set
            {
                if (string.Equals(this._DianHuoFTP2, value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.DianHuoFTP2;
                    this._DianHuoFTP2 = value;
                    object newValue = this.DianHuoFTP2;
                    this.OnPropertyChanged("DianHuoFTP2", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// The 40 appears only in the name. This setter counts no lines and applies no threshold;
        /// it stores the bool and notifies.
        /// </summary>
        public bool OrdersDisableColorSplitWhenMoreThen40Lines
        {
            get { return this._OrdersDisableColorSplitWhenMoreThen40Lines; }
            set
            {
                if ((this._OrdersDisableColorSplitWhenMoreThen40Lines == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.OrdersDisableColorSplitWhenMoreThen40Lines;
                    this._OrdersDisableColorSplitWhenMoreThen40Lines = value;
                    object newValue = this.OrdersDisableColorSplitWhenMoreThen40Lines;
                    this.OnPropertyChanged("OrdersDisableColorSplitWhenMoreThen40Lines", oldValue, newValue);
                }
            }
        }

        /// <summary>
        /// Turning this on does not turn on StockListFillByStorageLocation. A caller that wants
        /// both must set both, which produces two notifications.
        /// </summary>
        public bool StockListFillByStorageLocationPhoto
        {
            get { return this._StockListFillByStorageLocationPhoto; }
            set
            {
                if ((this._StockListFillByStorageLocationPhoto == value))
                {
                    return;
                }
                else
                {
                    object oldValue = this.StockListFillByStorageLocationPhoto;
                    this._StockListFillByStorageLocationPhoto = value;
                    object newValue = this.StockListFillByStorageLocationPhoto;
                    this.OnPropertyChanged("StockListFillByStorageLocationPhoto", oldValue, newValue);
                }
            }
        }
    }
}
