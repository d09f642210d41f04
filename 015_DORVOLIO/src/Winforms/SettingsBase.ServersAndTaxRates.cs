using System;

namespace DORVOLIO.Winforms
{

    public partial class SettingsBase : System.ComponentModel.INotifyPropertyChanged
    {
        /// <summary>
        /// Every property below follows the same setter pattern. It returns early when the value is
        /// unchanged, reads the old value through the getter, stores the new one, reads it back,
        /// and then raises one notification with both values.
        /// </summary>
        public Boolean puShowCode
        {
            get { return this.aic; }
            set
            {
                SettingsBase caller = this;
                // The early return means a repeated assignment of an equal value raises no
                // notification. Listeners see only real changes.
                if ((this.aic == value))
                {
                    return;
                }
                // The old value has to be read before the store below. Reading it afterwards would
                // make old and new identical in the notification.
                object oldValue = caller.puShowCode;
                this.aic = value;
                // The new value is read back through the getter rather than taken from the
                // argument, so the notification carries what the property now reports.
                object newValue = caller.puShowCode;
                // The notification is raised only after the store, so a handler that reads
                // puShowCode sees the new value. The name string must match the property name
                // exactly.
                this.OnPropertyChanged("puShowCode", oldValue, newValue);
            }
        }

        public string SMSserver
        {
            get
            {
                return this.afo;
            }
            set
            {
                SettingsBase caller = this;
                // String == compares content, not references. An equal string from another source
                // is treated as unchanged, but null and "" count as different, so switching
                // between them raises a notification.
                if ((this.afo == value))
                {
                    return;
                }
                object oldValue = caller.SMSserver;
                this.afo = value;
                object newValue = caller.SMSserver;
                this.OnPropertyChanged("SMSserver", oldValue, newValue);
            }
        }

        public bool SMSserverDDNS
        {
            get
            {
                return this.afp;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afp == value))
                {
                    return;
                }
                object oldValue = caller.SMSserverDDNS;
                this.afp = value;
                object newValue = caller.SMSserverDDNS;
                this.OnPropertyChanged("SMSserverDDNS", oldValue, newValue);
            }
        }

        public decimal MainDiamelBits
        {
            get
            {
                return this.afq;
            }
            set
            {
                SettingsBase caller = this;
                // Decimal equality ignores scale, so 2m == 2.00m is true. Assigning 2.00m over a
                // stored 2m is skipped, and the stored value keeps its old scale.
                if ((this.afq == value))
                {
                    return;
                }
                object oldValue = caller.MainDiamelBits;
                this.afq = value;
                object newValue = caller.MainDiamelBits;
                this.OnPropertyChanged("MainDiamelBits", oldValue, newValue);
            }
        }

        public decimal MainSaleDiamelBits
        {
            get
            {
                return this.afr;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afr == value))
                {
                    return;
                }
                object oldValue = caller.MainSaleDiamelBits;
                this.afr = value;
                object newValue = caller.MainSaleDiamelBits;
                this.OnPropertyChanged("MainSaleDiamelBits", oldValue, newValue);
            }
        }

        public bool StockShowSuppliers
        {
            get
            {
                return this.afs;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afs == value))
                {
                    return;
                }
                object oldValue = caller.StockShowSuppliers;
                this.afs = value;
                object newValue = caller.StockShowSuppliers;
                this.OnPropertyChanged("StockShowSuppliers", oldValue, newValue);
            }
        }

        public string PUNTOServer
        {
            get
            {
                return this.aft;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aft == value))
                {
                    return;
                }
                object oldValue = caller.PUNTOServer;
                this.aft = value;
                object newValue = caller.PUNTOServer;
                this.OnPropertyChanged("PUNTOServer", oldValue, newValue);
            }
        }

        public bool PUNTOServerDDNS
        {
            get
            {
                return this.afu;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afu == value))
                {
                    return;
                }
                object oldValue = caller.PUNTOServerDDNS;
                this.afu = value;
                object newValue = caller.PUNTOServerDDNS;
                this.OnPropertyChanged("PUNTOServerDDNS", oldValue, newValue);
            }
        }

        public bool CustomerList_VIP
        {
            get
            {
                return this.afv;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afv == value))
                {
                    return;
                }
                object oldValue = caller.CustomerList_VIP;
                this.afv = value;
                object newValue = caller.CustomerList_VIP;
                this.OnPropertyChanged("CustomerList_VIP", oldValue, newValue);
            }
        }

        public bool RemotePunto
        {
            get
            {
                return this.afw;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afw == value))
                {
                    return;
                }
                object oldValue = caller.RemotePunto;
                this.afw = value;
                object newValue = caller.RemotePunto;
                this.OnPropertyChanged("RemotePunto", oldValue, newValue);
            }
        }

        public bool PUNTOSqlLocal
        {
            get
            {
                return this.afx;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afx == value))
                {
                    return;
                }
                object oldValue = caller.PUNTOSqlLocal;
                this.afx = value;
                object newValue = caller.PUNTOSqlLocal;
                this.OnPropertyChanged("PUNTOSqlLocal", oldValue, newValue);
            }
        }

        public bool PrnHead2WhenFac
        {
            get
            {
                return this.afy;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afy == value))
                {
                    return;
                }
                object oldValue = caller.PrnHead2WhenFac;
                this.afy = value;
                object newValue = caller.PrnHead2WhenFac;
                this.OnPropertyChanged("PrnHead2WhenFac", oldValue, newValue);
            }
        }

        public bool ProductNoInportImageUseSupplyID
        {
            get
            {
                return this.afz;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.afz == value))
                {
                    return;
                }
                object oldValue = caller.ProductNoInportImageUseSupplyID;
                this.afz = value;
                object newValue = caller.ProductNoInportImageUseSupplyID;
                this.OnPropertyChanged("ProductNoInportImageUseSupplyID", oldValue, newValue);
            }
        }

        public bool ProductAutoClearExipDtoDate
        {
            get
            {
                return this.aga;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aga == value))
                {
                    return;
                }
                object oldValue = caller.ProductAutoClearExipDtoDate;
                this.aga = value;
                object newValue = caller.ProductAutoClearExipDtoDate;
                this.OnPropertyChanged("ProductAutoClearExipDtoDate", oldValue, newValue);
            }
        }

        public bool ProductAddNoFill
        {
            get
            {
                return this.agb;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agb == value))
                {
                    return;
                }
                object oldValue = caller.ProductAddNoFill;
                this.agb = value;
                object newValue = caller.ProductAddNoFill;
                this.OnPropertyChanged("ProductAddNoFill", oldValue, newValue);
            }
        }

        public string ReportAM
        {
            get
            {
                return this.agc;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agc == value))
                {
                    return;
                }
                object oldValue = caller.ReportAM;
                this.agc = value;
                object newValue = caller.ReportAM;
                this.OnPropertyChanged("ReportAM", oldValue, newValue);
            }
        }

        public string RemoteShopNumber
        {
            get
            {
                return this.agd;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agd == value))
                {
                    return;
                }
                object oldValue = caller.RemoteShopNumber;
                this.agd = value;
                object newValue = caller.RemoteShopNumber;
                this.OnPropertyChanged("RemoteShopNumber", oldValue, newValue);
            }
        }

        public bool OrdersEmployyeDayReport
        {
            get
            {
                return this.age;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.age == value))
                {
                    return;
                }
                object oldValue = caller.OrdersEmployyeDayReport;
                this.age = value;
                object newValue = caller.OrdersEmployyeDayReport;
                this.OnPropertyChanged("OrdersEmployyeDayReport", oldValue, newValue);
            }
        }

        public bool OrderF8NoShowEveryThing
        {
            get
            {
                return this.agf;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agf == value))
                {
                    return;
                }
                object oldValue = caller.OrderF8NoShowEveryThing;
                this.agf = value;
                object newValue = caller.OrderF8NoShowEveryThing;
                this.OnPropertyChanged("OrderF8NoShowEveryThing", oldValue, newValue);
            }
        }

        public bool OrdersTicketDetailsNoIncTax
        {
            get
            {
                return this.agg;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agg == value))
                {
                    return;
                }
                object oldValue = caller.OrdersTicketDetailsNoIncTax;
                this.agg = value;
                object newValue = caller.OrdersTicketDetailsNoIncTax;
                this.OnPropertyChanged("OrdersTicketDetailsNoIncTax", oldValue, newValue);
            }
        }

        public bool UseDoublePassword
        {
            get
            {
                return this.agh;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agh == value))
                {
                    return;
                }
                object oldValue = caller.UseDoublePassword;
                this.agh = value;
                object newValue = caller.UseDoublePassword;
                this.OnPropertyChanged("UseDoublePassword", oldValue, newValue);
            }
        }

        public bool newVisionREG
        {
            get
            {
                return this.agi;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agi == value))
                {
                    return;
                }
                object oldValue = caller.newVisionREG;
                this.agi = value;
                object newValue = caller.newVisionREG;
                this.OnPropertyChanged("newVisionREG", oldValue, newValue);
            }
        }

        public string VIP_Dto_WZ
        {
            get
            {
                return this.agj;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agj == value))
                {
                    return;
                }
                object oldValue = caller.VIP_Dto_WZ;
                this.agj = value;
                object newValue = caller.VIP_Dto_WZ;
                this.OnPropertyChanged("VIP_Dto_WZ", oldValue, newValue);
            }
        }

        public bool PDA2
        {
            get
            {
                return this.agk;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agk == value))
                {
                    return;
                }
                object oldValue = caller.PDA2;
                this.agk = value;
                object newValue = caller.PDA2;
                this.OnPropertyChanged("PDA2", oldValue, newValue);
            }
        }

        public bool OrdersDtoDto
        {
            get
            {
                return this.agl;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agl == value))
                {
                    return;
                }
                object oldValue = caller.OrdersDtoDto;
                this.agl = value;
                object newValue = caller.OrdersDtoDto;
                this.OnPropertyChanged("OrdersDtoDto", oldValue, newValue);
            }
        }

        public bool Imp3Units
        {
            get
            {
                return this.agm;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agm == value))
                {
                    return;
                }
                object oldValue = caller.Imp3Units;
                this.agm = value;
                object newValue = caller.Imp3Units;
                this.OnPropertyChanged("Imp3Units", oldValue, newValue);
            }
        }

        public bool SQL_Import
        {
            get
            {
                return this.agn;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agn == value))
                {
                    return;
                }
                object oldValue = caller.SQL_Import;
                this.agn = value;
                object newValue = caller.SQL_Import;
                this.OnPropertyChanged("SQL_Import", oldValue, newValue);
            }
        }

        public bool OrderListShowEmplyye
        {
            get
            {
                return this.ago;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ago == value))
                {
                    return;
                }
                object oldValue = caller.OrderListShowEmplyye;
                this.ago = value;
                object newValue = caller.OrderListShowEmplyye;
                this.OnPropertyChanged("OrderListShowEmplyye", oldValue, newValue);
            }
        }

        public bool OrderOrderByLast2Codes
        {
            get
            {
                return this.agp;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agp == value))
                {
                    return;
                }
                object oldValue = caller.OrderOrderByLast2Codes;
                this.agp = value;
                object newValue = caller.OrderOrderByLast2Codes;
                this.OnPropertyChanged("OrderOrderByLast2Codes", oldValue, newValue);
            }
        }

        public bool OrdersSyncPriceChange
        {
            get
            {
                return this.agq;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agq == value))
                {
                    return;
                }
                object oldValue = caller.OrdersSyncPriceChange;
                this.agq = value;
                object newValue = caller.OrdersSyncPriceChange;
                this.OnPropertyChanged("OrdersSyncPriceChange", oldValue, newValue);
            }
        }

        public float DefaultTax
        {
            get
            {
                return this.agr;
            }
            set
            {
                SettingsBase caller = this;
                // Float equality is false for NaN against NaN. Assigning NaN therefore always
                // stores and notifies, even when DefaultTax is already NaN.
                if ((this.agr == value))
                {
                    return;
                }
                // The float is boxed here. Listeners receive a float object, unlike the decimal
                // rates further down.
                object oldValue = caller.DefaultTax;
                this.agr = value;
                object newValue = caller.DefaultTax;
                this.OnPropertyChanged("DefaultTax", oldValue, newValue);
            }
        }

        public bool PrintedNoChgOrdersDetails
        {
            get
            {
                return this.ags;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ags == value))
                {
                    return;
                }
                object oldValue = caller.PrintedNoChgOrdersDetails;
                this.ags = value;
                object newValue = caller.PrintedNoChgOrdersDetails;
                this.OnPropertyChanged("PrintedNoChgOrdersDetails", oldValue, newValue);
            }
        }

        public decimal IVA_SYS3
        {
            get
            {
                return this.agt;
            }
            set
            {
                SettingsBase caller = this;
                // Decimal comparison as in MainDiamelBits: values that differ only in trailing
                // zeros, such as 21m and 21.0m, are treated as equal and not stored.
                if ((this.agt == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS3;
                this.agt = value;
                object newValue = caller.IVA_SYS3;
                this.OnPropertyChanged("IVA_SYS3", oldValue, newValue);
            }
        }

        public decimal IVA_SYS2
        {
            get
            {
                return this.agu;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agu == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS2;
                this.agu = value;
                object newValue = caller.IVA_SYS2;
                this.OnPropertyChanged("IVA_SYS2", oldValue, newValue);
            }
        }

        public decimal IVA_SYS1
        {
            get
            {
                return this.agv;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agv == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS1;
                this.agv = value;
                object newValue = caller.IVA_SYS1;
                this.OnPropertyChanged("IVA_SYS1", oldValue, newValue);
            }
        }

        public decimal IVA_SYS1_1
        {
            get
            {
                return this.agw;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agw == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS1_1;
                this.agw = value;
                object newValue = caller.IVA_SYS1_1;
                this.OnPropertyChanged("IVA_SYS1_1", oldValue, newValue);
            }
        }

        public decimal IVA_SYS2_1
        {
            get
            {
                return this.agx;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agx == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS2_1;
                this.agx = value;
                object newValue = caller.IVA_SYS2_1;
                this.OnPropertyChanged("IVA_SYS2_1", oldValue, newValue);
            }
        }

        public decimal IVA_SYS3_1
        {
            get
            {
                return this.agy;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agy == value))
                {
                    return;
                }
                object oldValue = caller.IVA_SYS3_1;
                this.agy = value;
                object newValue = caller.IVA_SYS3_1;
                this.OnPropertyChanged("IVA_SYS3_1", oldValue, newValue);
            }
        }

        public bool OrderCountNegativeIsBroken
        {
            get
            {
                return this.agz;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.agz == value))
                {
                    return;
                }
                object oldValue = caller.OrderCountNegativeIsBroken;
                this.agz = value;
                object newValue = caller.OrderCountNegativeIsBroken;
                this.OnPropertyChanged("OrderCountNegativeIsBroken", oldValue, newValue);
            }
        }

        public string TxtFilterRule
        {
            get
            {
                return this.aha;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aha == value))
                {
                    return;
                }
                object oldValue = caller.TxtFilterRule;
                this.aha = value;
                object newValue = caller.TxtFilterRule;
                this.OnPropertyChanged("TxtFilterRule", oldValue, newValue);
            }
        }

        public bool Todo1004
        {
            get
            {
                return this.ahb;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahb == value))
                {
                    return;
                }
                object oldValue = caller.Todo1004;
                this.ahb = value;
                object newValue = caller.Todo1004;
                this.OnPropertyChanged("Todo1004", oldValue, newValue);
            }
        }

        public bool puPriceFactory
        {
            get
            {
                return this.ahc;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahc == value))
                {
                    return;
                }
                object oldValue = caller.puPriceFactory;
                this.ahc = value;
                object newValue = caller.puPriceFactory;
                this.OnPropertyChanged("puPriceFactory", oldValue, newValue);
            }
        }

        public bool OrderImpClientDatesNoTransToRemark
        {
            get
            {
                return this.ahd;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahd == value))
                {
                    return;
                }
                object oldValue = caller.OrderImpClientDatesNoTransToRemark;
                this.ahd = value;
                object newValue = caller.OrderImpClientDatesNoTransToRemark;
                this.OnPropertyChanged("OrderImpClientDatesNoTransToRemark", oldValue, newValue);
            }
        }

        public string DianHuoFTP
        {
            get
            {
                return this.ahe;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahe == value))
                {
                    return;
                }
                object oldValue = caller.DianHuoFTP;
                this.ahe = value;
                object newValue = caller.DianHuoFTP;
                this.OnPropertyChanged("DianHuoFTP", oldValue, newValue);
            }
        }

        public decimal SyncTimes
        {
            get
            {
                return this.ahf;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahf == value))
                {
                    return;
                }
                object oldValue = caller.SyncTimes;
                this.ahf = value;
                object newValue = caller.SyncTimes;
                this.OnPropertyChanged("SyncTimes", oldValue, newValue);
            }
        }

        public bool F3_default_albaran
        {
            get
            {
                return this.ahg;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahg == value))
                {
                    return;
                }
                object oldValue = caller.F3_default_albaran;
                this.ahg = value;
                object newValue = caller.F3_default_albaran;
                this.OnPropertyChanged("F3_default_albaran", oldValue, newValue);
            }
        }

        public bool F3_VISA_default_albaran
        {
            get
            {
                return this.ahh;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahh == value))
                {
                    return;
                }
                object oldValue = caller.F3_VISA_default_albaran;
                this.ahh = value;
                object newValue = caller.F3_VISA_default_albaran;
                this.OnPropertyChanged("F3_VISA_default_albaran", oldValue, newValue);
            }
        }

        public string sqlpw
        {
            get
            {
                return this.ahi;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahi == value))
                {
                    return;
                }
                object oldValue = caller.sqlpw;
                this.ahi = value;
                object newValue = caller.sqlpw;
                this.OnPropertyChanged("sqlpw", oldValue, newValue);
            }
        }

        public string OldREG
        {
            get
            {
                return this.ahj;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahj == value))
                {
                    return;
                }
                object oldValue = caller.OldREG;
                this.ahj = value;
                object newValue = caller.OldREG;
                this.OnPropertyChanged("OldREG", oldValue, newValue);
            }
        }

        public bool ValeUseOtherTicket
        {
            get
            {
                return this.ahk;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahk == value))
                {
                    return;
                }
                object oldValue = caller.ValeUseOtherTicket;
                this.ahk = value;
                object newValue = caller.ValeUseOtherTicket;
                this.OnPropertyChanged("ValeUseOtherTicket", oldValue, newValue);
            }
        }

        public bool OnExpVISA
        {
            get
            {
                return this.ahl;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahl == value))
                {
                    return;
                }
                object oldValue = caller.OnExpVISA;
                this.ahl = value;
                object newValue = caller.OnExpVISA;
                this.OnPropertyChanged("OnExpVISA", oldValue, newValue);
            }
        }

        public bool FillByProductName2Barcode
        {
            get
            {
                return this.ahm;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahm == value))
                {
                    return;
                }
                object oldValue = caller.FillByProductName2Barcode;
                this.ahm = value;
                object newValue = caller.FillByProductName2Barcode;
                this.OnPropertyChanged("FillByProductName2Barcode", oldValue, newValue);
            }
        }

        public bool alwaysShowRightSide
        {
            get
            {
                return this.ahn;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahn == value))
                {
                    return;
                }
                object oldValue = caller.alwaysShowRightSide;
                this.ahn = value;
                object newValue = caller.alwaysShowRightSide;
                this.OnPropertyChanged("alwaysShowRightSide", oldValue, newValue);
            }
        }

        public bool OnlyReadQuantity
        {
            get
            {
                return this.aho;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aho == value))
                {
                    return;
                }
                object oldValue = caller.OnlyReadQuantity;
                this.aho = value;
                object newValue = caller.OnlyReadQuantity;
                this.OnPropertyChanged("OnlyReadQuantity", oldValue, newValue);
            }
        }

        public bool OnlyReadUnitPrice
        {
            get
            {
                return this.ahp;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahp == value))
                {
                    return;
                }
                object oldValue = caller.OnlyReadUnitPrice;
                this.ahp = value;
                object newValue = caller.OnlyReadUnitPrice;
                this.OnPropertyChanged("OnlyReadUnitPrice", oldValue, newValue);
            }
        }

        public bool OnlyReadDiscount
        {
            get
            {
                return this.ahq;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahq == value))
                {
                    return;
                }
                object oldValue = caller.OnlyReadDiscount;
                this.ahq = value;
                object newValue = caller.OnlyReadDiscount;
                this.OnPropertyChanged("OnlyReadDiscount", oldValue, newValue);
            }
        }

        public bool OrderInventoryisnotEnoughCopytoNewOrder
        {
            get
            {
                return this.ahr;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahr == value))
                {
                    return;
                }
                object oldValue = caller.OrderInventoryisnotEnoughCopytoNewOrder;
                this.ahr = value;
                object newValue = caller.OrderInventoryisnotEnoughCopytoNewOrder;
                this.OnPropertyChanged("OrderInventoryisnotEnoughCopytoNewOrder", oldValue, newValue);
            }
        }

        public bool PurchaseplanFromOrders
        {
            get
            {
                return this.ahs;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahs == value))
                {
                    return;
                }
                object oldValue = caller.PurchaseplanFromOrders;
                this.ahs = value;
                object newValue = caller.PurchaseplanFromOrders;
                this.OnPropertyChanged("PurchaseplanFromOrders", oldValue, newValue);
            }
        }

        public string DSP_botelv
        {
            get
            {
                return this.aht;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aht == value))
                {
                    return;
                }
                object oldValue = caller.DSP_botelv;
                this.aht = value;
                object newValue = caller.DSP_botelv;
                this.OnPropertyChanged("DSP_botelv", oldValue, newValue);
            }
        }

        public string Sys_Default_TaxName
        {
            get
            {
                return this.ahu;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahu == value))
                {
                    return;
                }
                object oldValue = caller.Sys_Default_TaxName;
                this.ahu = value;
                object newValue = caller.Sys_Default_TaxName;
                this.OnPropertyChanged("Sys_Default_TaxName", oldValue, newValue);
            }
        }

        public string LectorSerialPort
        {
            get
            {
                return this.ahv;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahv == value))
                {
                    return;
                }
                object oldValue = caller.LectorSerialPort;
                this.ahv = value;
                object newValue = caller.LectorSerialPort;
                this.OnPropertyChanged("LectorSerialPort", oldValue, newValue);
            }
        }

        public decimal ASMPvp
        {
            get
            {
                return this.ahw;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahw == value))
                {
                    return;
                }
                object oldValue = caller.ASMPvp;
                this.ahw = value;
                object newValue = caller.ASMPvp;
                this.OnPropertyChanged("ASMPvp", oldValue, newValue);
            }
        }

        public decimal MainSaleTitcktTotalDiamelBits
        {
            get
            {
                return this.ahx;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahx == value))
                {
                    return;
                }
                object oldValue = caller.MainSaleTitcktTotalDiamelBits;
                this.ahx = value;
                object newValue = caller.MainSaleTitcktTotalDiamelBits;
                this.OnPropertyChanged("MainSaleTitcktTotalDiamelBits", oldValue, newValue);
            }
        }

        public bool OrderShowDtoPrice
        {
            get
            {
                return this.ahy;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahy == value))
                {
                    return;
                }
                object oldValue = caller.OrderShowDtoPrice;
                this.ahy = value;
                object newValue = caller.OrderShowDtoPrice;
                this.OnPropertyChanged("OrderShowDtoPrice", oldValue, newValue);
            }
        }

        public bool orders_Pic_show_noprice
        {
            get
            {
                return this.ahz;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.ahz == value))
                {
                    return;
                }
                object oldValue = caller.orders_Pic_show_noprice;
                this.ahz = value;
                object newValue = caller.orders_Pic_show_noprice;
                this.OnPropertyChanged("orders_Pic_show_noprice", oldValue, newValue);
            }
        }

        public bool CheckBoxFacturaSerial
        {
            get
            {
                return this.aia;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aia == value))
                {
                    return;
                }
                object oldValue = caller.CheckBoxFacturaSerial;
                this.aia = value;
                object newValue = caller.CheckBoxFacturaSerial;
                this.OnPropertyChanged("CheckBoxFacturaSerial", oldValue, newValue);
            }
        }

        public bool HideDiscount
        {
            get
            {
                return this.aib;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aib == value))
                {
                    return;
                }
                object oldValue = caller.HideDiscount;
                this.aib = value;
                object newValue = caller.HideDiscount;
                this.OnPropertyChanged("HideDiscount", oldValue, newValue);
            }
        }

        public bool remoteNoRefreshDate
        {
            get
            {
                return this.aid;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aid == value))
                {
                    return;
                }
                object oldValue = caller.remoteNoRefreshDate;
                this.aid = value;
                object newValue = caller.remoteNoRefreshDate;
                this.OnPropertyChanged("remoteNoRefreshDate", oldValue, newValue);
            }
        }

        public bool ScanFirter
        {
            get
            {
                return this.aie;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aie == value))
                {
                    return;
                }
                object oldValue = caller.ScanFirter;
                this.aie = value;
                object newValue = caller.ScanFirter;
                this.OnPropertyChanged("ScanFirter", oldValue, newValue);
            }
        }

        public DateTime LastIni
        {
            get
            {
                return this.aif;
            }
            set
            {
                SettingsBase caller = this;
                // DateTime equality compares ticks only and ignores Kind. A value with the same
                // ticks but a different Kind (Local, Utc, Unspecified) is skipped, and the stored
                // Kind stays unchanged.
                if ((this.aif == value))
                {
                    return;
                }
                // The DateTime is boxed for the notification. Handlers get a copy, so changing it
                // does not affect LastIni.
                object oldValue = caller.LastIni;
                this.aif = value;
                object newValue = caller.LastIni;
                this.OnPropertyChanged("LastIni", oldValue, newValue);
            }
        }

        public string iniName
        {
            get
            {
                return this.aig;
            }
            set
            {
                SettingsBase caller = this;
                if ((this.aig == value))
                {
                    return;
                }
                object oldValue = caller.iniName;
                this.aig = value;
                object newValue = caller.iniName;
                this.OnPropertyChanged("iniName", oldValue, newValue);
            }
        }
    }
}
