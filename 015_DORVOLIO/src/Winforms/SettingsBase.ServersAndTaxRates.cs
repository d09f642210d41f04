/*
 * Holds a block of application settings as properties of the partial SettingsBase class, each
 * backed by a private field, and reports every real change through OnPropertyChanged with the
 * property name, the value before and the value after. Every setter runs the same steps in the
 * same order: compare the incoming value with the field using the type's == operator, return early
 * when they are equal, read the old value through the getter, store the new one, read it back
 * through the getter, then notify. Because the store happens before the notification, any code run
 * from OnPropertyChanged that reads the property already sees the new value. No setter checks
 * ranges, formats or relations between settings, so any value the type allows is kept exactly as
 * given.
 */
using System;

namespace DORVOLIO.Winforms
{

    public partial class SettingsBase : System.ComponentModel.INotifyPropertyChanged
    {
        /// <summary>
        /// Boolean here is the same type as the bool used by the other flags, so the same two-value
        /// equality rule applies.
        /// </summary>
        public Boolean puShowCode
        {
            get { return this._puShowCode; }
            set
            {
                // caller is only another name for this. Reading through the property rather than
                // the field means oldValue and newValue are whatever the getter returns.
                SettingsBase caller = this;
                // For a bool only a real flip gets past this check. Setting true twice in a row
                // stores and notifies once, and the second call returns here.
                if ((this._puShowCode == value))
                {
                    return;
                }
                // The bool is boxed into a separate object here, so the assignment on the next
                // line cannot change what oldValue holds.
                object oldValue = caller.puShowCode;
                this._puShowCode = value;
                object newValue = caller.puShowCode;
                // The name is a plain string literal that must stay equal to the property name.
                // Nothing ties the two together at compile time, so a rename that skips this
                // literal sends the old name.
                this.OnPropertyChanged("puShowCode", oldValue, newValue);
            }
        }

        /// <summary>
        /// String property. The == check compares contents ordinally and is case-sensitive, so a
        /// new string instance with the same characters is ignored, while "a" replaced by "A"
        /// counts as a change.
        /// </summary>
        public string SMSserver
        {
            get
            {
                return this._SMSserver;
            }
            set
            {
                SettingsBase caller = this;
                // null and "" are different values here. With the field null and value "", the
                // check is false, the field becomes "", and OnPropertyChanged receives null, then
                // "". Setting null over null returns early.
                if ((this._SMSserver == value))
                {
                    return;
                }
                object oldValue = caller.SMSserver;
                this._SMSserver = value;
                object newValue = caller.SMSserver;
                this.OnPropertyChanged("SMSserver", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag kept apart from SMSserver. Neither setter reads or writes the other, so changing
        /// one never sends a notification for the other.
        /// </summary>
        public bool SMSserverDDNS
        {
            get
            {
                return this._SMSserverDDNS;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._SMSserverDDNS == value))
                {
                    return;
                }
                object oldValue = caller.SMSserverDDNS;
                this._SMSserverDDNS = value;
                object newValue = caller.SMSserverDDNS;
                this.OnPropertyChanged("SMSserverDDNS", oldValue, newValue);
            }
        }

        /// <summary>
        /// decimal == ignores trailing zeros. If the field holds 2.0m and 2.00m is assigned, the
        /// check succeeds and the setter returns, so the field keeps 2.0m with its original scale.
        /// </summary>
        public decimal MainDiamelBits
        {
            get
            {
                return this._MainDiamelBits;
            }
            set
            {
                SettingsBase caller = this;
                // This early return is also what keeps the stored scale. A caller that needs a
                // specific representation such as 2.00m must assign a value that differs
                // numerically first.
                if ((this._MainDiamelBits == value))
                {
                    return;
                }
                object oldValue = caller.MainDiamelBits;
                this._MainDiamelBits = value;
                object newValue = caller.MainDiamelBits;
                this.OnPropertyChanged("MainDiamelBits", oldValue, newValue);
            }
        }

        /// <summary>
        /// Same decimal rule as MainDiamelBits. Negative and fractional values are stored unchanged
        /// because the setter does no rounding or clamping.
        /// </summary>
        public decimal MainSaleDiamelBits
        {
            get
            {
                return this._MainSaleDiamelBits;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._MainSaleDiamelBits == value))
                {
                    return;
                }
                object oldValue = caller.MainSaleDiamelBits;
                this._MainSaleDiamelBits = value;
                object newValue = caller.MainSaleDiamelBits;
                this.OnPropertyChanged("MainSaleDiamelBits", oldValue, newValue);
            }
        }

        /// <summary>
        /// Independent flag. Going from false to true stores true, then passes boxed false and
        /// boxed true to OnPropertyChanged, in that order.
        /// </summary>
        public bool StockShowSuppliers
        {
            get
            {
                return this._StockShowSuppliers;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._StockShowSuppliers == value))
                {
                    return;
                }
                object oldValue = caller.StockShowSuppliers;
                this._StockShowSuppliers = value;
                object newValue = caller.StockShowSuppliers;
                this.OnPropertyChanged("StockShowSuppliers", oldValue, newValue);
            }
        }

        /// <summary>
        /// Stored as given, with no trimming. "x" and " x" compare unequal, so switching between
        /// them notifies each time.
        /// </summary>
        public string PUNTOServer
        {
            get
            {
                return this._PUNTOServer;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PUNTOServer == value))
                {
                    return;
                }
                object oldValue = caller.PUNTOServer;
                this._PUNTOServer = value;
                object newValue = caller.PUNTOServer;
                this.OnPropertyChanged("PUNTOServer", oldValue, newValue);
            }
        }

        /// <summary>
        /// Kept separate from PUNTOServer. The two may be set in either order, and each call
        /// notifies only under its own name.
        /// </summary>
        public bool PUNTOServerDDNS
        {
            get
            {
                return this._PUNTOServerDDNS;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PUNTOServerDDNS == value))
                {
                    return;
                }
                object oldValue = caller.PUNTOServerDDNS;
                this._PUNTOServerDDNS = value;
                object newValue = caller.PUNTOServerDDNS;
                this.OnPropertyChanged("PUNTOServerDDNS", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag with the standard setter. When the value is unchanged, nothing is stored and
        /// OnPropertyChanged is not called.
        /// </summary>
        public bool CustomerList_VIP
        {
            get
            {
                return this._CustomerList_VIP;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._CustomerList_VIP == value))
                {
                    return;
                }
                // Reading oldValue before the store is what makes the before/after pair correct.
                // Moving it below the assignment would pass the new value twice.
                object oldValue = caller.CustomerList_VIP;
                this._CustomerList_VIP = value;
                object newValue = caller.CustomerList_VIP;
                this.OnPropertyChanged("CustomerList_VIP", oldValue, newValue);
            }
        }

        /// <summary>
        /// No setter in this class part reads or changes another property, so RemotePunto,
        /// PUNTOSqlLocal and the PUNTO server fields can hold any mix of values.
        /// </summary>
        public bool RemotePunto
        {
            get
            {
                return this._RemotePunto;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._RemotePunto == value))
                {
                    return;
                }
                object oldValue = caller.RemotePunto;
                this._RemotePunto = value;
                object newValue = caller.RemotePunto;
                this.OnPropertyChanged("RemotePunto", oldValue, newValue);
            }
        }

        /// <summary>
        /// Trace: field false, value true. The check fails, oldValue is boxed false, the field
        /// becomes true, newValue is boxed true, and one notification is sent.
        /// </summary>
        public bool PUNTOSqlLocal
        {
            get
            {
                return this._PUNTOSqlLocal;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PUNTOSqlLocal == value))
                {
                    return;
                }
                object oldValue = caller.PUNTOSqlLocal;
                this._PUNTOSqlLocal = value;
                object newValue = caller.PUNTOSqlLocal;
                this.OnPropertyChanged("PUNTOSqlLocal", oldValue, newValue);
            }
        }

        /// <summary>
        /// The only effects are storing the flag and one OnPropertyChanged call. Nothing else in
        /// this class part changes with it.
        /// </summary>
        public bool PrnHead2WhenFac
        {
            get
            {
                return this._PrnHead2WhenFac;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PrnHead2WhenFac == value))
                {
                    return;
                }
                object oldValue = caller.PrnHead2WhenFac;
                this._PrnHead2WhenFac = value;
                object newValue = caller.PrnHead2WhenFac;
                this.OnPropertyChanged("PrnHead2WhenFac", oldValue, newValue);
            }
        }

        /// <summary>
        /// The property name is used as it stands, both in the declaration and in the literal
        /// passed on notification.
        /// </summary>
        public bool ProductNoInportImageUseSupplyID
        {
            get
            {
                return this._ProductNoInportImageUseSupplyID;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ProductNoInportImageUseSupplyID == value))
                {
                    return;
                }
                object oldValue = caller.ProductNoInportImageUseSupplyID;
                this._ProductNoInportImageUseSupplyID = value;
                object newValue = caller.ProductNoInportImageUseSupplyID;
                // The literal repeats the property name character for character. Keep the two
                // identical if either one is edited.
                this.OnPropertyChanged("ProductNoInportImageUseSupplyID", oldValue, newValue);
            }
        }

        /// <summary>
        /// Standard flag setter. Assigning the current value is a no-op, which makes repeated
        /// assignment from a bound control harmless.
        /// </summary>
        public bool ProductAutoClearExipDtoDate
        {
            get
            {
                return this._ProductAutoClearExipDtoDate;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ProductAutoClearExipDtoDate == value))
                {
                    return;
                }
                object oldValue = caller.ProductAutoClearExipDtoDate;
                this._ProductAutoClearExipDtoDate = value;
                object newValue = caller.ProductAutoClearExipDtoDate;
                this.OnPropertyChanged("ProductAutoClearExipDtoDate", oldValue, newValue);
            }
        }

        /// <summary>
        /// Plain flag. A false-to-true-to-false sequence produces two notifications, one for each
        /// real change.
        /// </summary>
        public bool ProductAddNoFill
        {
            get
            {
                return this._ProductAddNoFill;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ProductAddNoFill == value))
                {
                    return;
                }
                object oldValue = caller.ProductAddNoFill;
                this._ProductAddNoFill = value;
                object newValue = caller.ProductAddNoFill;
                this.OnPropertyChanged("ProductAddNoFill", oldValue, newValue);
            }
        }

        /// <summary>
        /// Any string is stored as given, including null, empty or whitespace-only text. No
        /// normalisation happens before the comparison.
        /// </summary>
        public string ReportAM
        {
            get
            {
                return this._ReportAM;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ReportAM == value))
                {
                    return;
                }
                object oldValue = caller.ReportAM;
                this._ReportAM = value;
                object newValue = caller.ReportAM;
                this.OnPropertyChanged("ReportAM", oldValue, newValue);
            }
        }

        /// <summary>
        /// Held as a string, so "01" and "1" compare unequal and switching between them notifies.
        /// No numeric parsing takes place here.
        /// </summary>
        public string RemoteShopNumber
        {
            get
            {
                return this._RemoteShopNumber;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._RemoteShopNumber == value))
                {
                    return;
                }
                object oldValue = caller.RemoteShopNumber;
                this._RemoteShopNumber = value;
                object newValue = caller.RemoteShopNumber;
                this.OnPropertyChanged("RemoteShopNumber", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag with the standard pattern. Its name is passed on exactly as spelled.
        /// </summary>
        public bool OrdersEmployyeDayReport
        {
            get
            {
                return this._OrdersEmployyeDayReport;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrdersEmployyeDayReport == value))
                {
                    return;
                }
                object oldValue = caller.OrdersEmployyeDayReport;
                this._OrdersEmployyeDayReport = value;
                object newValue = caller.OrdersEmployyeDayReport;
                this.OnPropertyChanged("OrdersEmployyeDayReport", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. Assigning false while the field is already false returns before anything is read
        /// or stored.
        /// </summary>
        public bool OrderF8NoShowEveryThing
        {
            get
            {
                return this._OrderF8NoShowEveryThing;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderF8NoShowEveryThing == value))
                {
                    return;
                }
                object oldValue = caller.OrderF8NoShowEveryThing;
                this._OrderF8NoShowEveryThing = value;
                object newValue = caller.OrderF8NoShowEveryThing;
                this.OnPropertyChanged("OrderF8NoShowEveryThing", oldValue, newValue);
            }
        }

        /// <summary>
        /// Independent flag. It has no link to DefaultTax or the IVA_SYS values in this code.
        /// </summary>
        public bool OrdersTicketDetailsNoIncTax
        {
            get
            {
                return this._OrdersTicketDetailsNoIncTax;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrdersTicketDetailsNoIncTax == value))
                {
                    return;
                }
                object oldValue = caller.OrdersTicketDetailsNoIncTax;
                this._OrdersTicketDetailsNoIncTax = value;
                object newValue = caller.OrdersTicketDetailsNoIncTax;
                this.OnPropertyChanged("OrdersTicketDetailsNoIncTax", oldValue, newValue);
            }
        }

        /// <summary>
        /// Only this flag is stored. The setter does not touch sqlpw or any other field.
        /// </summary>
        public bool UseDoublePassword
        {
            get
            {
                return this._UseDoublePassword;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._UseDoublePassword == value))
                {
                    return;
                }
                object oldValue = caller.UseDoublePassword;
                this._UseDoublePassword = value;
                object newValue = caller.UseDoublePassword;
                this.OnPropertyChanged("UseDoublePassword", oldValue, newValue);
            }
        }

        /// <summary>
        /// A bool, kept separate from the string OldREG. Neither setter updates the other.
        /// </summary>
        public bool newVisionREG
        {
            get
            {
                return this._newVisionREG;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._newVisionREG == value))
                {
                    return;
                }
                object oldValue = caller.newVisionREG;
                this._newVisionREG = value;
                object newValue = caller.newVisionREG;
                this.OnPropertyChanged("newVisionREG", oldValue, newValue);
            }
        }

        /// <summary>
        /// Held as text. The setter does no parsing or validation, so a value that later code
        /// cannot read as a number is still stored.
        /// </summary>
        public string VIP_Dto_WZ
        {
            get
            {
                return this._VIP_Dto_WZ;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._VIP_Dto_WZ == value))
                {
                    return;
                }
                object oldValue = caller.VIP_Dto_WZ;
                this._VIP_Dto_WZ = value;
                object newValue = caller.VIP_Dto_WZ;
                this.OnPropertyChanged("VIP_Dto_WZ", oldValue, newValue);
            }
        }

        /// <summary>
        /// Plain flag using the usual compare, store and notify steps.
        /// </summary>
        public bool PDA2
        {
            get
            {
                return this._PDA2;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PDA2 == value))
                {
                    return;
                }
                object oldValue = caller.PDA2;
                this._PDA2 = value;
                object newValue = caller.PDA2;
                this.OnPropertyChanged("PDA2", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. The comparison and the store both use the field directly, and the getter is used
        /// only for the two values sent on.
        /// </summary>
        public bool OrdersDtoDto
        {
            get
            {
                return this._OrdersDtoDto;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrdersDtoDto == value))
                {
                    return;
                }
                object oldValue = caller.OrdersDtoDto;
                this._OrdersDtoDto = value;
                object newValue = caller.OrdersDtoDto;
                this.OnPropertyChanged("OrdersDtoDto", oldValue, newValue);
            }
        }

        /// <summary>
        /// Independent flag. A change notifies once under the name "Imp3Units".
        /// </summary>
        public bool Imp3Units
        {
            get
            {
                return this._Imp3Units;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._Imp3Units == value))
                {
                    return;
                }
                object oldValue = caller.Imp3Units;
                this._Imp3Units = value;
                object newValue = caller.Imp3Units;
                this.OnPropertyChanged("Imp3Units", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. Setting it has no effect on the other settings here.
        /// </summary>
        public bool SQL_Import
        {
            get
            {
                return this._SQL_Import;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._SQL_Import == value))
                {
                    return;
                }
                object oldValue = caller.SQL_Import;
                this._SQL_Import = value;
                object newValue = caller.SQL_Import;
                this.OnPropertyChanged("SQL_Import", oldValue, newValue);
            }
        }

        /// <summary>
        /// The property name is used as it stands. The same spelling appears in the notification
        /// literal.
        /// </summary>
        public bool OrderListShowEmplyye
        {
            get
            {
                return this._OrderListShowEmplyye;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderListShowEmplyye == value))
                {
                    return;
                }
                object oldValue = caller.OrderListShowEmplyye;
                this._OrderListShowEmplyye = value;
                object newValue = caller.OrderListShowEmplyye;
                this.OnPropertyChanged("OrderListShowEmplyye", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag with the standard setter. Only a real change is stored and reported.
        /// </summary>
        public bool OrderOrderByLast2Codes
        {
            get
            {
                return this._OrderOrderByLast2Codes;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderOrderByLast2Codes == value))
                {
                    return;
                }
                object oldValue = caller.OrderOrderByLast2Codes;
                this._OrderOrderByLast2Codes = value;
                object newValue = caller.OrderOrderByLast2Codes;
                this.OnPropertyChanged("OrderOrderByLast2Codes", oldValue, newValue);
            }
        }

        /// <summary>
        /// Plain flag. Like every setter here, it reads the old value before storing the new one,
        /// then notifies.
        /// </summary>
        public bool OrdersSyncPriceChange
        {
            get
            {
                return this._OrdersSyncPriceChange;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrdersSyncPriceChange == value))
                {
                    return;
                }
                object oldValue = caller.OrdersSyncPriceChange;
                this._OrdersSyncPriceChange = value;
                object newValue = caller.OrdersSyncPriceChange;
                this.OnPropertyChanged("OrdersSyncPriceChange", oldValue, newValue);
            }
        }

        /// <summary>
        /// float, unlike the decimal IVA_SYS fields, so a value such as 0.1f is held in binary and
        /// is not exactly one tenth. No range check is made, so negative values are kept.
        /// </summary>
        public float DefaultTax
        {
            get
            {
                return this._DefaultTax;
            }
            set
            {
                SettingsBase caller = this;
                // float == treats 0f and -0f as equal, so -0f over 0f returns early. NaN never
                // equals itself, so assigning float.NaN again and again stores and notifies every
                // time.
                if ((this._DefaultTax == value))
                {
                    return;
                }
                object oldValue = caller.DefaultTax;
                this._DefaultTax = value;
                object newValue = caller.DefaultTax;
                this.OnPropertyChanged("DefaultTax", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. When the value is unchanged, no boxing, store or notification takes place.
        /// </summary>
        public bool PrintedNoChgOrdersDetails
        {
            get
            {
                return this._PrintedNoChgOrdersDetails;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PrintedNoChgOrdersDetails == value))
                {
                    return;
                }
                object oldValue = caller.PrintedNoChgOrdersDetails;
                this._PrintedNoChgOrdersDetails = value;
                object newValue = caller.PrintedNoChgOrdersDetails;
                this.OnPropertyChanged("PrintedNoChgOrdersDetails", oldValue, newValue);
            }
        }

        /// <summary>
        /// The six IVA_SYS decimal values are separate fields. No setter relates them to each other
        /// or to DefaultTax, so keeping them consistent is up to callers.
        /// </summary>
        public decimal IVA_SYS3
        {
            get
            {
                return this._IVA_SYS3;
            }
            set
            {
                SettingsBase caller = this;
                // Example: field 10m, value 10.00m. The two are equal under decimal ==, so nothing
                // is stored and nothing is reported.
                if ((this._IVA_SYS3 == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS3;
                this._IVA_SYS3 = value;
                object newValue = caller.IVA_SYS3;
                this.OnPropertyChanged("IVA_SYS3", oldValue, newValue);
            }
        }

        /// <summary>
        /// Decimal with the same trailing-zero equality rule. A negative value is accepted as
        /// given.
        /// </summary>
        public decimal IVA_SYS2
        {
            get
            {
                return this._IVA_SYS2;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._IVA_SYS2 == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS2;
                this._IVA_SYS2 = value;
                object newValue = caller.IVA_SYS2;
                this.OnPropertyChanged("IVA_SYS2", oldValue, newValue);
            }
        }

        /// <summary>
        /// Decimal setting with no rounding. For example, 10.555m is stored exactly, since decimal
        /// keeps base-ten digits.
        /// </summary>
        public decimal IVA_SYS1
        {
            get
            {
                return this._IVA_SYS1;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._IVA_SYS1 == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS1;
                this._IVA_SYS1 = value;
                object newValue = caller.IVA_SYS1;
                this.OnPropertyChanged("IVA_SYS1", oldValue, newValue);
            }
        }

        /// <summary>
        /// Decimal paired by name with IVA_SYS1. The setters store each one independently, so
        /// changing one leaves the other as it was.
        /// </summary>
        public decimal IVA_SYS1_1
        {
            get
            {
                return this._IVA_SYS1_1;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._IVA_SYS1_1 == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS1_1;
                this._IVA_SYS1_1 = value;
                object newValue = caller.IVA_SYS1_1;
                this.OnPropertyChanged("IVA_SYS1_1", oldValue, newValue);
            }
        }

        /// <summary>
        /// Independent decimal. Its old and new values reach OnPropertyChanged as boxed decimals.
        /// </summary>
        public decimal IVA_SYS2_1
        {
            get
            {
                return this._IVA_SYS2_1;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._IVA_SYS2_1 == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS2_1;
                this._IVA_SYS2_1 = value;
                object newValue = caller.IVA_SYS2_1;
                this.OnPropertyChanged("IVA_SYS2_1", oldValue, newValue);
            }
        }

        /// <summary>
        /// Last of the IVA_SYS group. It uses the same early return on numeric equality as the
        /// others.
        /// </summary>
        public decimal IVA_SYS3_1
        {
            get
            {
                return this._IVA_SYS3_1;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._IVA_SYS3_1 == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS3_1;
                this._IVA_SYS3_1 = value;
                object newValue = caller.IVA_SYS3_1;
                this.OnPropertyChanged("IVA_SYS3_1", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. Only a real flip is stored and reported.
        /// </summary>
        public bool OrderCountNegativeIsBroken
        {
            get
            {
                return this._OrderCountNegativeIsBroken;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderCountNegativeIsBroken == value))
                {
                    return;
                }
                object oldValue = caller.OrderCountNegativeIsBroken;
                this._OrderCountNegativeIsBroken = value;
                object newValue = caller.OrderCountNegativeIsBroken;
                this.OnPropertyChanged("OrderCountNegativeIsBroken", oldValue, newValue);
            }
        }

        /// <summary>
        /// The rule text is stored verbatim. The setter does not parse or check it, so any string,
        /// valid or not, is accepted here.
        /// </summary>
        public string TxtFilterRule
        {
            get
            {
                return this._TxtFilterRule;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._TxtFilterRule == value))
                {
                    return;
                }
                object oldValue = caller.TxtFilterRule;
                this._TxtFilterRule = value;
                object newValue = caller.TxtFilterRule;
                this.OnPropertyChanged("TxtFilterRule", oldValue, newValue);
            }
        }

        /// <summary>
        /// Plain flag, with the name used as it stands. The standard early return applies.
        /// </summary>
        public bool Todo1004
        {
            get
            {
                return this._Todo1004;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._Todo1004 == value))
                {
                    return;
                }
                object oldValue = caller.Todo1004;
                this._Todo1004 = value;
                object newValue = caller.Todo1004;
                this.OnPropertyChanged("Todo1004", oldValue, newValue);
            }
        }

        /// <summary>
        /// Separate from puShowCode. Each notifies only under its own name.
        /// </summary>
        public bool puPriceFactory
        {
            get
            {
                return this._puPriceFactory;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._puPriceFactory == value))
                {
                    return;
                }
                object oldValue = caller.puPriceFactory;
                this._puPriceFactory = value;
                object newValue = caller.puPriceFactory;
                this.OnPropertyChanged("puPriceFactory", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. Assigning the same value twice results in one notification at most.
        /// </summary>
        public bool OrderImpClientDatesNoTransToRemark
        {
            get
            {
                return this._OrderImpClientDatesNoTransToRemark;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderImpClientDatesNoTransToRemark == value))
                {
                    return;
                }
                object oldValue = caller.OrderImpClientDatesNoTransToRemark;
                this._OrderImpClientDatesNoTransToRemark = value;
                object newValue = caller.OrderImpClientDatesNoTransToRemark;
                this.OnPropertyChanged("OrderImpClientDatesNoTransToRemark", oldValue, newValue);
            }
        }

        /// <summary>
        /// String kept as given, with no format or reachability check. null and "" count as
        /// different values.
        /// </summary>
        public string DianHuoFTP
        {
            get
            {
                return this._DianHuoFTP;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._DianHuoFTP == value))
                {
                    return;
                }
                object oldValue = caller.DianHuoFTP;
                this._DianHuoFTP = value;
                object newValue = caller.DianHuoFTP;
                this.OnPropertyChanged("DianHuoFTP", oldValue, newValue);
            }
        }

        /// <summary>
        /// decimal, so fractional and negative values are accepted. 3m and 3.0m compare equal and
        /// do not count as a change.
        /// </summary>
        public decimal SyncTimes
        {
            get
            {
                return this._SyncTimes;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._SyncTimes == value))
                {
                    return;
                }
                object oldValue = caller.SyncTimes;
                this._SyncTimes = value;
                object newValue = caller.SyncTimes;
                this.OnPropertyChanged("SyncTimes", oldValue, newValue);
            }
        }

        /// <summary>
        /// Independent of F3_VISA_default_albaran. Setting one has no effect on the other.
        /// </summary>
        public bool F3_default_albaran
        {
            get
            {
                return this._F3_default_albaran;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._F3_default_albaran == value))
                {
                    return;
                }
                object oldValue = caller.F3_default_albaran;
                this._F3_default_albaran = value;
                object newValue = caller.F3_default_albaran;
                this.OnPropertyChanged("F3_default_albaran", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag with the same pattern as F3_default_albaran. It is stored and notified on its own.
        /// </summary>
        public bool F3_VISA_default_albaran
        {
            get
            {
                return this._F3_VISA_default_albaran;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._F3_VISA_default_albaran == value))
                {
                    return;
                }
                object oldValue = caller.F3_VISA_default_albaran;
                this._F3_VISA_default_albaran = value;
                object newValue = caller.F3_VISA_default_albaran;
                this.OnPropertyChanged("F3_VISA_default_albaran", oldValue, newValue);
            }
        }

        /// <summary>
        /// String with the usual ordinal, case-sensitive equality check before the store.
        /// </summary>
        public string sqlpw
        {
            get
            {
                return this._sqlpw;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._sqlpw == value))
                {
                    return;
                }
                object oldValue = caller.sqlpw;
                this._sqlpw = value;
                object newValue = caller.sqlpw;
                this.OnPropertyChanged("sqlpw", oldValue, newValue);
            }
        }

        /// <summary>
        /// String that is stored independently of the bool newVisionREG.
        /// </summary>
        public string OldREG
        {
            get
            {
                return this._OldREG;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OldREG == value))
                {
                    return;
                }
                object oldValue = caller.OldREG;
                this._OldREG = value;
                object newValue = caller.OldREG;
                this.OnPropertyChanged("OldREG", oldValue, newValue);
            }
        }

        /// <summary>
        /// Plain flag with a single early return on equal input.
        /// </summary>
        public bool ValeUseOtherTicket
        {
            get
            {
                return this._ValeUseOtherTicket;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ValeUseOtherTicket == value))
                {
                    return;
                }
                object oldValue = caller.ValeUseOtherTicket;
                this._ValeUseOtherTicket = value;
                object newValue = caller.ValeUseOtherTicket;
                this.OnPropertyChanged("ValeUseOtherTicket", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. No other property changes when it is set.
        /// </summary>
        public bool OnExpVISA
        {
            get
            {
                return this._OnExpVISA;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OnExpVISA == value))
                {
                    return;
                }
                object oldValue = caller.OnExpVISA;
                this._OnExpVISA = value;
                object newValue = caller.OnExpVISA;
                this.OnPropertyChanged("OnExpVISA", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. A real change produces exactly one OnPropertyChanged call.
        /// </summary>
        public bool FillByProductName2Barcode
        {
            get
            {
                return this._FillByProductName2Barcode;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._FillByProductName2Barcode == value))
                {
                    return;
                }
                object oldValue = caller.FillByProductName2Barcode;
                this._FillByProductName2Barcode = value;
                object newValue = caller.FillByProductName2Barcode;
                this.OnPropertyChanged("FillByProductName2Barcode", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. The property name keeps its lower-case first letter, and the notification literal
        /// matches it.
        /// </summary>
        public bool alwaysShowRightSide
        {
            get
            {
                return this._alwaysShowRightSide;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._alwaysShowRightSide == value))
                {
                    return;
                }
                object oldValue = caller.alwaysShowRightSide;
                this._alwaysShowRightSide = value;
                object newValue = caller.alwaysShowRightSide;
                this.OnPropertyChanged("alwaysShowRightSide", oldValue, newValue);
            }
        }

        /// <summary>
        /// This is one of three separate OnlyRead flags. A caller setting all three gets up to
        /// three notifications, one for each flag whose value really changes.
        /// </summary>
        public bool OnlyReadQuantity
        {
            get
            {
                return this._OnlyReadQuantity;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OnlyReadQuantity == value))
                {
                    return;
                }
                object oldValue = caller.OnlyReadQuantity;
                this._OnlyReadQuantity = value;
                object newValue = caller.OnlyReadQuantity;
                this.OnPropertyChanged("OnlyReadQuantity", oldValue, newValue);
            }
        }

        /// <summary>
        /// Second OnlyRead flag, stored apart from the other two.
        /// </summary>
        public bool OnlyReadUnitPrice
        {
            get
            {
                return this._OnlyReadUnitPrice;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OnlyReadUnitPrice == value))
                {
                    return;
                }
                object oldValue = caller.OnlyReadUnitPrice;
                this._OnlyReadUnitPrice = value;
                object newValue = caller.OnlyReadUnitPrice;
                this.OnPropertyChanged("OnlyReadUnitPrice", oldValue, newValue);
            }
        }

        /// <summary>
        /// Third OnlyRead flag. Setting it never alters OnlyReadQuantity or OnlyReadUnitPrice.
        /// </summary>
        public bool OnlyReadDiscount
        {
            get
            {
                return this._OnlyReadDiscount;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OnlyReadDiscount == value))
                {
                    return;
                }
                object oldValue = caller.OnlyReadDiscount;
                this._OnlyReadDiscount = value;
                object newValue = caller.OnlyReadDiscount;
                this.OnPropertyChanged("OnlyReadDiscount", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. Only the stored value changes here, and the setter does no order processing.
        /// </summary>
        public bool OrderInventoryisnotEnoughCopytoNewOrder
        {
            get
            {
                return this._OrderInventoryisnotEnoughCopytoNewOrder;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderInventoryisnotEnoughCopytoNewOrder == value))
                {
                    return;
                }
                object oldValue = caller.OrderInventoryisnotEnoughCopytoNewOrder;
                this._OrderInventoryisnotEnoughCopytoNewOrder = value;
                object newValue = caller.OrderInventoryisnotEnoughCopytoNewOrder;
                this.OnPropertyChanged("OrderInventoryisnotEnoughCopytoNewOrder", oldValue, newValue);
            }
        }

        /// <summary>
        /// Plain flag with the standard compare, store and notify sequence.
        /// </summary>
        public bool PurchaseplanFromOrders
        {
            get
            {
                return this._PurchaseplanFromOrders;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._PurchaseplanFromOrders == value))
                {
                    return;
                }
                object oldValue = caller.PurchaseplanFromOrders;
                this._PurchaseplanFromOrders = value;
                object newValue = caller.PurchaseplanFromOrders;
                this.OnPropertyChanged("PurchaseplanFromOrders", oldValue, newValue);
            }
        }

        /// <summary>
        /// String stored as given, with the name used as it stands.
        /// </summary>
        public string DSP_botelv
        {
            get
            {
                return this._DSP_botelv;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._DSP_botelv == value))
                {
                    return;
                }
                object oldValue = caller.DSP_botelv;
                this._DSP_botelv = value;
                object newValue = caller.DSP_botelv;
                this.OnPropertyChanged("DSP_botelv", oldValue, newValue);
            }
        }

        /// <summary>
        /// Not tied to DefaultTax or the IVA_SYS values. Changing the name leaves the rates
        /// untouched.
        /// </summary>
        public string Sys_Default_TaxName
        {
            get
            {
                return this._Sys_Default_TaxName;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._Sys_Default_TaxName == value))
                {
                    return;
                }
                object oldValue = caller.Sys_Default_TaxName;
                this._Sys_Default_TaxName = value;
                object newValue = caller.Sys_Default_TaxName;
                this.OnPropertyChanged("Sys_Default_TaxName", oldValue, newValue);
            }
        }

        /// <summary>
        /// Stored as given. The setter does not open, check or list any serial port.
        /// </summary>
        public string LectorSerialPort
        {
            get
            {
                return this._LectorSerialPort;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._LectorSerialPort == value))
                {
                    return;
                }
                object oldValue = caller.LectorSerialPort;
                this._LectorSerialPort = value;
                object newValue = caller.LectorSerialPort;
                this.OnPropertyChanged("LectorSerialPort", oldValue, newValue);
            }
        }

        /// <summary>
        /// Decimal with no range check. Zero and negative amounts are stored as assigned.
        /// </summary>
        public decimal ASMPvp
        {
            get
            {
                return this._ASMPvp;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ASMPvp == value))
                {
                    return;
                }
                object oldValue = caller.ASMPvp;
                this._ASMPvp = value;
                object newValue = caller.ASMPvp;
                this.OnPropertyChanged("ASMPvp", oldValue, newValue);
            }
        }

        /// <summary>
        /// Decimal kept separate from MainSaleDiamelBits and MainDiamelBits. Each one is set and
        /// reported on its own.
        /// </summary>
        public decimal MainSaleTitcktTotalDiamelBits
        {
            get
            {
                return this._MainSaleTitcktTotalDiamelBits;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._MainSaleTitcktTotalDiamelBits == value))
                {
                    return;
                }
                object oldValue = caller.MainSaleTitcktTotalDiamelBits;
                this._MainSaleTitcktTotalDiamelBits = value;
                object newValue = caller.MainSaleTitcktTotalDiamelBits;
                this.OnPropertyChanged("MainSaleTitcktTotalDiamelBits", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. Repeating the current value is a no-op.
        /// </summary>
        public bool OrderShowDtoPrice
        {
            get
            {
                return this._OrderShowDtoPrice;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._OrderShowDtoPrice == value))
                {
                    return;
                }
                object oldValue = caller.OrderShowDtoPrice;
                this._OrderShowDtoPrice = value;
                object newValue = caller.OrderShowDtoPrice;
                this.OnPropertyChanged("OrderShowDtoPrice", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. The property name is lower-case with underscores, and the literal copies it
        /// exactly.
        /// </summary>
        public bool orders_Pic_show_noprice
        {
            get
            {
                return this._orders_Pic_show_noprice;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._orders_Pic_show_noprice == value))
                {
                    return;
                }
                object oldValue = caller.orders_Pic_show_noprice;
                this._orders_Pic_show_noprice = value;
                object newValue = caller.orders_Pic_show_noprice;
                this.OnPropertyChanged("orders_Pic_show_noprice", oldValue, newValue);
            }
        }

        /// <summary>
        /// Independent flag. One change produces one notification.
        /// </summary>
        public bool CheckBoxFacturaSerial
        {
            get
            {
                return this._CheckBoxFacturaSerial;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._CheckBoxFacturaSerial == value))
                {
                    return;
                }
                object oldValue = caller.CheckBoxFacturaSerial;
                this._CheckBoxFacturaSerial = value;
                object newValue = caller.CheckBoxFacturaSerial;
                this.OnPropertyChanged("CheckBoxFacturaSerial", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. The setter only records it, so it has no effect on any stored discount or price
        /// value.
        /// </summary>
        public bool HideDiscount
        {
            get
            {
                return this._HideDiscount;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._HideDiscount == value))
                {
                    return;
                }
                object oldValue = caller.HideDiscount;
                this._HideDiscount = value;
                object newValue = caller.HideDiscount;
                this.OnPropertyChanged("HideDiscount", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. The property name is passed exactly as written, including its lower-case start.
        /// </summary>
        public bool remoteNoRefreshDate
        {
            get
            {
                return this._remoteNoRefreshDate;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._remoteNoRefreshDate == value))
                {
                    return;
                }
                object oldValue = caller.remoteNoRefreshDate;
                this._remoteNoRefreshDate = value;
                object newValue = caller.remoteNoRefreshDate;
                this.OnPropertyChanged("remoteNoRefreshDate", oldValue, newValue);
            }
        }

        /// <summary>
        /// Flag. The property name is used as it stands.
        /// </summary>
        public bool ScanFirter
        {
            get
            {
                return this._ScanFirter;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._ScanFirter == value))
                {
                    return;
                }
                object oldValue = caller.ScanFirter;
                this._ScanFirter = value;
                object newValue = caller.ScanFirter;
                this.OnPropertyChanged("ScanFirter", oldValue, newValue);
            }
        }

        /// <summary>
        /// Backed by the field aif instead of an underscore-prefixed field, so the comparison and
        /// the store both go through aif.
        /// </summary>
        public DateTime LastIni
        {
            get
            {
                return this.aif;
            }
            set
            {
                SettingsBase caller = this;
                // DateTime == compares ticks only. A value with the same ticks but a different
                // Kind, such as Utc instead of Local, counts as equal, so it is not stored and
                // nothing is reported.
                if ((this.aif == value))
                {
                    return;
                }
                object oldValue = caller.LastIni;
                this.aif = value;
                object newValue = caller.LastIni;
                this.OnPropertyChanged("LastIni", oldValue, newValue);
            }
        }

        /// <summary>
        /// Stored independently of LastIni. Changing the name does not update the timestamp, so the
        /// two need separate assignments.
        /// </summary>
        public string iniName
        {
            get
            {
                return this._iniName;
            }
            set
            {
                SettingsBase caller = this;
                if ((this._iniName == value))
                {
                    return;
                }
                object oldValue = caller.iniName;
                this._iniName = value;
                object newValue = caller.iniName;
                this.OnPropertyChanged("iniName", oldValue, newValue);
            }
        }
    }
}
