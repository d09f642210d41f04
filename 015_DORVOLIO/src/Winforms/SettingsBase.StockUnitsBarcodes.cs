using BootstrapBlazor.Components;
using System;
using System.ComponentModel;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {
        /// <summary>
        /// Float comparison uses != on the raw value, so NaN never equals itself: assigning NaN
        /// again still passes the guard and raises a change every time. Assigning -0 over 0 (or the
        /// reverse) counts as equal, so it raises nothing and keeps the old sign.
        /// </summary>
        public float MarginRight
        {
            get
			{
				return zu;
			}
            set
			{
				// The local copy is just this instance; both reads below go through it.
				SettingsBase settingsBase = this;
				// The guard makes assigning the current value a no-op, so loading or rebinding the
				// same settings raises no events. Only a real change reaches OnPropertyChanged.
				if (zu != value)
				{
					// The old value is read through the getter before the field is overwritten.
					// Swapping this line with the assignment would report the new value as both
					// old and new.
					object oldValue = settingsBase.MarginRight;
					zu = value;
					// The new value is read back through the getter rather than taken from the
					// argument. What is reported is then what the property now returns.
					object newValue = settingsBase.MarginRight;
					// The name string must match the property name exactly, including case.
					// Renaming the property without updating this text leaves listeners keyed on
					// the old name.
					OnPropertyChanged("MarginRight", oldValue, newValue);
				}
			}
        }

        public bool StockEdit
        {
            get
			{
				return zv;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Assigning the current value is skipped, so only an actual flip of the flag
				// raises a change.
				if (zv != value)
				{
					// Old and new values are boxed into object, so listeners get a bool inside an
					// object and must unbox it to that exact type.
					object oldValue = settingsBase.StockEdit;
					zv = value;
					object newValue = settingsBase.StockEdit;
					OnPropertyChanged("StockEdit", oldValue, newValue);
				}
			}
        }

        public bool DtoOneTicket
        {
            get
			{
				return zw;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (zw != value)
				{
					object oldValue = settingsBase.DtoOneTicket;
					zw = value;
					object newValue = settingsBase.DtoOneTicket;
					OnPropertyChanged("DtoOneTicket", oldValue, newValue);
				}
			}
        }

        public bool AutoFillCash
        {
            get
			{
				return zx;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (zx != value)
				{
					object oldValue = settingsBase.AutoFillCash;
					zx = value;
					object newValue = settingsBase.AutoFillCash;
					OnPropertyChanged("AutoFillCash", oldValue, newValue);
				}
			}
        }

        public int NumericUpDownEndTicket
        {
            get
			{
				return zy;
			}
            set
			{
				SettingsBase settingsBase = this;
				// The int guard skips assigning the current value. Any differing int, including
				// negatives or zero, is accepted and reported; there is no range check here.
				if (zy != value)
				{
					// Boxed as int. Listeners that unbox it as another numeric type get an
					// InvalidCastException.
					object oldValue = settingsBase.NumericUpDownEndTicket;
					zy = value;
					object newValue = settingsBase.NumericUpDownEndTicket;
					OnPropertyChanged("NumericUpDownEndTicket", oldValue, newValue);
				}
			}
        }

        public int DefaultTaxType
        {
            get
			{
				return zz;
			}
            set
			{
				SettingsBase settingsBase = this;
				// The setter takes any int without a range check. Only a value that differs from
				// the current one raises a change.
				if (zz != value)
				{
					object oldValue = settingsBase.DefaultTaxType;
					zz = value;
					object newValue = settingsBase.DefaultTaxType;
					OnPropertyChanged("DefaultTaxType", oldValue, newValue);
				}
			}
        }

        public bool FacturaNoStock
        {
            get
			{
				return aaa;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aaa != value)
				{
					object oldValue = settingsBase.FacturaNoStock;
					aaa = value;
					object newValue = settingsBase.FacturaNoStock;
					OnPropertyChanged("FacturaNoStock", oldValue, newValue);
				}
			}
        }

        public bool DoubleUnits
        {
            get
			{
				return aab;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aab != value)
				{
					object oldValue = settingsBase.DoubleUnits;
					aab = value;
					object newValue = settingsBase.DoubleUnits;
					OnPropertyChanged("DoubleUnits", oldValue, newValue);
				}
			}
        }

        public bool Use3Units
        {
            get
			{
				return aac;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aac != value)
				{
					object oldValue = settingsBase.Use3Units;
					aac = value;
					object newValue = settingsBase.Use3Units;
					OnPropertyChanged("Use3Units", oldValue, newValue);
				}
			}
        }

        public bool StockAlert
        {
            get
			{
				return aad;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aad != value)
				{
					object oldValue = settingsBase.StockAlert;
					aad = value;
					object newValue = settingsBase.StockAlert;
					OnPropertyChanged("StockAlert", oldValue, newValue);
				}
			}
        }

        public bool DispPricePucharse
        {
            get
			{
				return aae;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aae != value)
				{
					object oldValue = settingsBase.DispPricePucharse;
					aae = value;
					object newValue = settingsBase.DispPricePucharse;
					// The event name repeats the property's spelling exactly, so both must change
					// together.
					OnPropertyChanged("DispPricePucharse", oldValue, newValue);
				}
			}
        }

        public bool remote_noloadproductlist
        {
            get
			{
				return aaf;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aaf != value)
				{
					object oldValue = settingsBase.remote_noloadproductlist;
					aaf = value;
					object newValue = settingsBase.remote_noloadproductlist;
					// The reported name keeps the property's lowercase spelling. Listeners
					// matching on it must use the same case.
					OnPropertyChanged("remote_noloadproductlist", oldValue, newValue);
				}
			}
        }

        public bool Remote_User
        {
            get
			{
				return aag;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aag != value)
				{
					object oldValue = settingsBase.Remote_User;
					aag = value;
					object newValue = settingsBase.Remote_User;
					OnPropertyChanged("Remote_User", oldValue, newValue);
				}
			}
        }

        public bool CheckBoxPreview
        {
            get
			{
				return aah;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aah != value)
				{
					object oldValue = settingsBase.CheckBoxPreview;
					aah = value;
					object newValue = settingsBase.CheckBoxPreview;
					OnPropertyChanged("CheckBoxPreview", oldValue, newValue);
				}
			}
        }

        public string RType
        {
            get
			{
				return aai;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal comparison is case-sensitive and culture-independent, so "a" to "A"
				// counts as a change. string.Equals accepts null on either side: null over null
				// raises nothing, while null over "" or "" over null counts as a change.
				if (!string.Equals(aai, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.RType;
					aai = value;
					object newValue = settingsBase.RType;
					OnPropertyChanged("RType", oldValue, newValue);
				}
			}
        }

        public string PrinterBarCodeName
        {
            get
			{
				return aaj;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal and case-sensitive, so a printer name that differs only in case still
				// raises a change. Null and empty count as different values.
				if (!string.Equals(aaj, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.PrinterBarCodeName;
					aaj = value;
					object newValue = settingsBase.PrinterBarCodeName;
					OnPropertyChanged("PrinterBarCodeName", oldValue, newValue);
				}
			}
        }

        public bool ShowSqlSelect
        {
            get
			{
				return aak;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aak != value)
				{
					object oldValue = settingsBase.ShowSqlSelect;
					aak = value;
					object newValue = settingsBase.ShowSqlSelect;
					OnPropertyChanged("ShowSqlSelect", oldValue, newValue);
				}
			}
        }

        public decimal AlbaranP
        {
            get
			{
				return aal;
			}
            set
			{
				SettingsBase settingsBase = this;
				// decimal.Equals compares numeric value and ignores scale, so 1.0 and 1.00 are
				// equal. Assigning 1.00 over a stored 1.0 raises no change and keeps 1.0, with its
				// scale, in the field.
				if (!decimal.Equals(aal, value))
				{
					// Boxed as decimal. Unboxing it as double or float fails; Convert must be used
					// instead.
					object oldValue = settingsBase.AlbaranP;
					aal = value;
					object newValue = settingsBase.AlbaranP;
					OnPropertyChanged("AlbaranP", oldValue, newValue);
				}
			}
        }

        public decimal FacturaP
        {
            get
			{
				return aam;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Same value-only comparison as AlbaranP: 5 and 5.000 count as equal, so no change
				// is raised and the stored scale stays as it was.
				if (!decimal.Equals(aam, value))
				{
					object oldValue = settingsBase.FacturaP;
					aam = value;
					object newValue = settingsBase.FacturaP;
					OnPropertyChanged("FacturaP", oldValue, newValue);
				}
			}
        }

        public bool ShowPListWhen2SameBarcode
        {
            get
			{
				return aan;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aan != value)
				{
					object oldValue = settingsBase.ShowPListWhen2SameBarcode;
					aan = value;
					object newValue = settingsBase.ShowPListWhen2SameBarcode;
					OnPropertyChanged("ShowPListWhen2SameBarcode", oldValue, newValue);
				}
			}
        }

        public bool EAN13
        {
            get
			{
				return aao;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aao != value)
				{
					object oldValue = settingsBase.EAN13;
					aao = value;
					object newValue = settingsBase.EAN13;
					OnPropertyChanged("EAN13", oldValue, newValue);
				}
			}
        }

        public bool AfterAddProductTransToSale
        {
            get
			{
				return aap;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aap != value)
				{
					object oldValue = settingsBase.AfterAddProductTransToSale;
					aap = value;
					object newValue = settingsBase.AfterAddProductTransToSale;
					OnPropertyChanged("AfterAddProductTransToSale", oldValue, newValue);
				}
			}
        }

        public bool prnPrductPuchasePrice
        {
            get
			{
				return aaq;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aaq != value)
				{
					object oldValue = settingsBase.prnPrductPuchasePrice;
					aaq = value;
					object newValue = settingsBase.prnPrductPuchasePrice;
					// The name string keeps this exact spelling and case; a listener matching a
					// corrected spelling would never fire.
					OnPropertyChanged("prnPrductPuchasePrice", oldValue, newValue);
				}
			}
        }

        public bool prnStockNoCalcMzero
        {
            get
			{
				return aar;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aar != value)
				{
					object oldValue = settingsBase.prnStockNoCalcMzero;
					aar = value;
					object newValue = settingsBase.prnStockNoCalcMzero;
					// The name must match the property as written, including its lowercase start.
					OnPropertyChanged("prnStockNoCalcMzero", oldValue, newValue);
				}
			}
        }

        public string EAN13First
        {
            get
			{
				return aas;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal comparison, so null and "" are distinct, and any change in case or
				// character raises a change.
				if (!string.Equals(aas, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.EAN13First;
					aas = value;
					object newValue = settingsBase.EAN13First;
					OnPropertyChanged("EAN13First", oldValue, newValue);
				}
			}
        }

        public bool OrderUseBarCode
        {
            get
			{
				return aat;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aat != value)
				{
					object oldValue = settingsBase.OrderUseBarCode;
					aat = value;
					object newValue = settingsBase.OrderUseBarCode;
					OnPropertyChanged("OrderUseBarCode", oldValue, newValue);
				}
			}
        }

        public bool A4AlbarabPrintHead
        {
            get
			{
				return aau;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aau != value)
				{
					object oldValue = settingsBase.A4AlbarabPrintHead;
					aau = value;
					object newValue = settingsBase.A4AlbarabPrintHead;
					// The event name repeats the property's spelling exactly; correcting one
					// without the other breaks listeners.
					OnPropertyChanged("A4AlbarabPrintHead", oldValue, newValue);
				}
			}
        }

        public bool ProductListSmartFill
        {
            get
			{
				return aav;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aav != value)
				{
					object oldValue = settingsBase.ProductListSmartFill;
					aav = value;
					object newValue = settingsBase.ProductListSmartFill;
					OnPropertyChanged("ProductListSmartFill", oldValue, newValue);
				}
			}
        }

        public bool CustomerSmartFill
        {
            get
			{
				return aaw;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aaw != value)
				{
					object oldValue = settingsBase.CustomerSmartFill;
					aaw = value;
					object newValue = settingsBase.CustomerSmartFill;
					OnPropertyChanged("CustomerSmartFill", oldValue, newValue);
				}
			}
        }

        public bool Vista
        {
            get
			{
				return aax;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aax != value)
				{
					object oldValue = settingsBase.Vista;
					aax = value;
					object newValue = settingsBase.Vista;
					OnPropertyChanged("Vista", oldValue, newValue);
				}
			}
        }

        public bool PrnTicketUnicode
        {
            get
			{
				return aay;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aay != value)
				{
					object oldValue = settingsBase.PrnTicketUnicode;
					aay = value;
					object newValue = settingsBase.PrnTicketUnicode;
					OnPropertyChanged("PrnTicketUnicode", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni2Instock
        {
            get
			{
				return aaz;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aaz != value)
				{
					object oldValue = settingsBase.ProductListShowUni2Instock;
					aaz = value;
					object newValue = settingsBase.ProductListShowUni2Instock;
					OnPropertyChanged("ProductListShowUni2Instock", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni3Instock
        {
            get
			{
				return aba;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aba != value)
				{
					object oldValue = settingsBase.ProductListShowUni3Instock;
					aba = value;
					object newValue = settingsBase.ProductListShowUni3Instock;
					OnPropertyChanged("ProductListShowUni3Instock", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni2
        {
            get
			{
				return abb;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abb != value)
				{
					object oldValue = settingsBase.ProductListShowUni2;
					abb = value;
					object newValue = settingsBase.ProductListShowUni2;
					OnPropertyChanged("ProductListShowUni2", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni3
        {
            get
			{
				return abc;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abc != value)
				{
					object oldValue = settingsBase.ProductListShowUni3;
					abc = value;
					object newValue = settingsBase.ProductListShowUni3;
					OnPropertyChanged("ProductListShowUni3", oldValue, newValue);
				}
			}
        }

        public string DefaultAlmacen
        {
            get
			{
				return abd;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal comparison. Null, empty and differently cased names are all treated as
				// different values.
				if (!string.Equals(abd, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.DefaultAlmacen;
					abd = value;
					object newValue = settingsBase.DefaultAlmacen;
					OnPropertyChanged("DefaultAlmacen", oldValue, newValue);
				}
			}
        }

        public bool OrderCheckStockInDefaultAlmacen
        {
            get
			{
				return abe;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abe != value)
				{
					object oldValue = settingsBase.OrderCheckStockInDefaultAlmacen;
					abe = value;
					object newValue = settingsBase.OrderCheckStockInDefaultAlmacen;
					OnPropertyChanged("OrderCheckStockInDefaultAlmacen", oldValue, newValue);
				}
			}
        }

        public string Version
        {
            get
			{
				return abf;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal comparison, so any textual difference, even in case alone, raises a
				// change. Null over null does not.
				if (!string.Equals(abf, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.Version;
					abf = value;
					object newValue = settingsBase.Version;
					OnPropertyChanged("Version", oldValue, newValue);
				}
			}
        }

        public bool prnTicketUserCode
        {
            get
			{
				return abg;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abg != value)
				{
					object oldValue = settingsBase.prnTicketUserCode;
					abg = value;
					object newValue = settingsBase.prnTicketUserCode;
					// The string keeps the lowercase start of the property name, and listeners are
					// case-sensitive on it.
					OnPropertyChanged("prnTicketUserCode", oldValue, newValue);
				}
			}
        }

        public bool productPic2Monitor
        {
            get
			{
				return abh;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abh != value)
				{
					object oldValue = settingsBase.productPic2Monitor;
					abh = value;
					object newValue = settingsBase.productPic2Monitor;
					// The string keeps the lowercase start of the property name, and listeners are
					// case-sensitive on it.
					OnPropertyChanged("productPic2Monitor", oldValue, newValue);
				}
			}
        }

        public bool prnOrderTop
        {
            get
			{
				return abi;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abi != value)
				{
					object oldValue = settingsBase.prnOrderTop;
					abi = value;
					object newValue = settingsBase.prnOrderTop;
					// The string keeps the lowercase start of the property name, and listeners are
					// case-sensitive on it.
					OnPropertyChanged("prnOrderTop", oldValue, newValue);
				}
			}
        }

        public bool ProductUpdateLowPrice
        {
            get
			{
				return abj;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abj != value)
				{
					object oldValue = settingsBase.ProductUpdateLowPrice;
					abj = value;
					object newValue = settingsBase.ProductUpdateLowPrice;
					OnPropertyChanged("ProductUpdateLowPrice", oldValue, newValue);
				}
			}
        }

        public decimal PPPPrice
        {
            get
			{
				return abk;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Value-only decimal comparison, so trailing zeros alone never count as a change.
				// The stored value keeps the scale it first had.
				if (!decimal.Equals(abk, value))
				{
					object oldValue = settingsBase.PPPPrice;
					abk = value;
					object newValue = settingsBase.PPPPrice;
					OnPropertyChanged("PPPPrice", oldValue, newValue);
				}
			}
        }

        public bool PPP
        {
            get
			{
				return abl;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abl != value)
				{
					object oldValue = settingsBase.PPP;
					abl = value;
					object newValue = settingsBase.PPP;
					OnPropertyChanged("PPP", oldValue, newValue);
				}
			}
        }

        public bool PrnHead1
        {
            get
			{
				return abm;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abm != value)
				{
					object oldValue = settingsBase.PrnHead1;
					abm = value;
					object newValue = settingsBase.PrnHead1;
					OnPropertyChanged("PrnHead1", oldValue, newValue);
				}
			}
        }

        public bool PrnHead2
        {
            get
			{
				return abn;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abn != value)
				{
					object oldValue = settingsBase.PrnHead2;
					abn = value;
					object newValue = settingsBase.PrnHead2;
					OnPropertyChanged("PrnHead2", oldValue, newValue);
				}
			}
        }

        public decimal INVOICE_PERCENT
        {
            get
			{
				return abo;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Value-only decimal comparison, so 21 and 21.00 count as the same percentage.
				// Assigning one over the other raises nothing.
				if (!decimal.Equals(abo, value))
				{
					object oldValue = settingsBase.INVOICE_PERCENT;
					abo = value;
					object newValue = settingsBase.INVOICE_PERCENT;
					OnPropertyChanged("INVOICE_PERCENT", oldValue, newValue);
				}
			}
        }

        public string RopaName
        {
            get
			{
				return abp;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal comparison with null allowed on either side. Only an exact character
				// match suppresses the change.
				if (!string.Equals(abp, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.RopaName;
					abp = value;
					object newValue = settingsBase.RopaName;
					OnPropertyChanged("RopaName", oldValue, newValue);
				}
			}
        }

        public bool OrderReportFillAll
        {
            get
			{
				return abq;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abq != value)
				{
					object oldValue = settingsBase.OrderReportFillAll;
					abq = value;
					object newValue = settingsBase.OrderReportFillAll;
					OnPropertyChanged("OrderReportFillAll", oldValue, newValue);
				}
			}
        }

        public int ComboBoxSqlType
        {
            get
			{
				return abr;
			}
            set
			{
				SettingsBase settingsBase = this;
				// The setter takes any int without a range check; only a differing value raises a
				// change.
				if (abr != value)
				{
					object oldValue = settingsBase.ComboBoxSqlType;
					abr = value;
					object newValue = settingsBase.ComboBoxSqlType;
					OnPropertyChanged("ComboBoxSqlType", oldValue, newValue);
				}
			}
        }

        public bool PloadSpeed
        {
            get
			{
				return abs;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abs != value)
				{
					object oldValue = settingsBase.PloadSpeed;
					abs = value;
					object newValue = settingsBase.PloadSpeed;
					OnPropertyChanged("PloadSpeed", oldValue, newValue);
				}
			}
        }

        public bool Debug_ReflashOrders
        {
            get
			{
				return abt;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abt != value)
				{
					object oldValue = settingsBase.Debug_ReflashOrders;
					abt = value;
					object newValue = settingsBase.Debug_ReflashOrders;
					// The event name repeats the property's spelling exactly, so both must change
					// together.
					OnPropertyChanged("Debug_ReflashOrders", oldValue, newValue);
				}
			}
        }

        public bool Order_Out_Pedido
        {
            get
			{
				return abu;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abu != value)
				{
					object oldValue = settingsBase.Order_Out_Pedido;
					abu = value;
					object newValue = settingsBase.Order_Out_Pedido;
					// Underscores are part of the name that listeners receive.
					OnPropertyChanged("Order_Out_Pedido", oldValue, newValue);
				}
			}
        }

        public string DefaultUnit2
        {
            get
			{
				return abv;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Ordinal comparison, so null, "" and differently cased texts all count as
				// distinct values.
				if (!string.Equals(abv, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.DefaultUnit2;
					abv = value;
					object newValue = settingsBase.DefaultUnit2;
					OnPropertyChanged("DefaultUnit2", oldValue, newValue);
				}
			}
        }

        public bool PrnNifAlways
        {
            get
			{
				return abw;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abw != value)
				{
					object oldValue = settingsBase.PrnNifAlways;
					abw = value;
					object newValue = settingsBase.PrnNifAlways;
					OnPropertyChanged("PrnNifAlways", oldValue, newValue);
				}
			}
        }

        public bool BG
        {
            get
			{
				return abx;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (abx != value)
				{
					object oldValue = settingsBase.BG;
					abx = value;
					object newValue = settingsBase.BG;
					OnPropertyChanged("BG", oldValue, newValue);
				}
			}
        }

        public bool MainSaveLocation
        {
            get
			{
				return aby;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aby != value)
				{
					object oldValue = settingsBase.MainSaveLocation;
					aby = value;
					object newValue = settingsBase.MainSaveLocation;
					// Reported as a bool. The window size itself travels through MainHeight and
					// MainWidth.
					OnPropertyChanged("MainSaveLocation", oldValue, newValue);
				}
			}
        }

        public int MainHeight
        {
            get
			{
				return abz;
			}
            set
			{
				SettingsBase settingsBase = this;
				// There is no bound on height here. Zero or a negative height is stored and
				// reported like any other value.
				if (abz != value)
				{
					object oldValue = settingsBase.MainHeight;
					// Old height is read before the store so listeners can compare the two sizes.
					abz = value;
					object newValue = settingsBase.MainHeight;
					OnPropertyChanged("MainHeight", oldValue, newValue);
				}
			}
        }

        public int MainWidth
        {
            get
			{
				return aca;
			}
            set
			{
				SettingsBase settingsBase = this;
				// There is no bound on width here. Zero or a negative width is stored and reported
				// like any other value.
				if (aca != value)
				{
					object oldValue = settingsBase.MainWidth;
					// Old width is read before the store so listeners can compare the two sizes.
					aca = value;
					object newValue = settingsBase.MainWidth;
					OnPropertyChanged("MainWidth", oldValue, newValue);
				}
			}
        }

        public bool BarCodeName
        {
            get
			{
				return acb;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acb != value)
				{
					object oldValue = settingsBase.BarCodeName;
					acb = value;
					object newValue = settingsBase.BarCodeName;
					// This bool shares its name root with the string PrinterBarCodeName. Listeners
					// must unbox bool here, not string.
					OnPropertyChanged("BarCodeName", oldValue, newValue);
				}
			}
        }

        public bool AskPrn
        {
            get
			{
				return acc;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acc != value)
				{
					object oldValue = settingsBase.AskPrn;
					acc = value;
					object newValue = settingsBase.AskPrn;
					OnPropertyChanged("AskPrn", oldValue, newValue);
				}
			}
        }

        public bool li
        {
            get
			{
				return acd;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acd != value)
				{
					object oldValue = settingsBase.li;
					acd = value;
					object newValue = settingsBase.li;
					// The name passed matches this two-letter property exactly. Keep both in step
					// if either is renamed.
					OnPropertyChanged("li", oldValue, newValue);
				}
			}
        }

        public bool ProNameSave
        {
            get
			{
				return ace;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (ace != value)
				{
					object oldValue = settingsBase.ProNameSave;
					ace = value;
					object newValue = settingsBase.ProNameSave;
					OnPropertyChanged("ProNameSave", oldValue, newValue);
				}
			}
        }

        public bool OrderCheckStock
        {
            get
			{
				return acf;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acf != value)
				{
					object oldValue = settingsBase.OrderCheckStock;
					acf = value;
					object newValue = settingsBase.OrderCheckStock;
					OnPropertyChanged("OrderCheckStock", oldValue, newValue);
				}
			}
        }

        public bool Todo1002
        {
            get
			{
				return acg;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acg != value)
				{
					object oldValue = settingsBase.Todo1002;
					acg = value;
					object newValue = settingsBase.Todo1002;
					OnPropertyChanged("Todo1002", oldValue, newValue);
				}
			}
        }

        public bool Todo1003
        {
            get
			{
				return ach;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (ach != value)
				{
					object oldValue = settingsBase.Todo1003;
					ach = value;
					object newValue = settingsBase.Todo1003;
					OnPropertyChanged("Todo1003", oldValue, newValue);
				}
			}
        }

        public bool KeySentTab
        {
            get
			{
				return aci;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (aci != value)
				{
					object oldValue = settingsBase.KeySentTab;
					aci = value;
					object newValue = settingsBase.KeySentTab;
					OnPropertyChanged("KeySentTab", oldValue, newValue);
				}
			}
        }

        public bool MainShowShoutDown
        {
            get
			{
				return acj;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acj != value)
				{
					object oldValue = settingsBase.MainShowShoutDown;
					acj = value;
					object newValue = settingsBase.MainShowShoutDown;
					// The event name repeats the property's spelling exactly, so both must change
					// together.
					OnPropertyChanged("MainShowShoutDown", oldValue, newValue);
				}
			}
        }

        public int LoginSQLTimer_Interval
        {
            get
			{
				return ack;
			}
            set
			{
				SettingsBase settingsBase = this;
				// The interval is stored as given, with no check for zero or negative values; only
				// a real change is reported.
				if (ack != value)
				{
					object oldValue = settingsBase.LoginSQLTimer_Interval;
					ack = value;
					object newValue = settingsBase.LoginSQLTimer_Interval;
					OnPropertyChanged("LoginSQLTimer_Interval", oldValue, newValue);
				}
			}
        }

        public bool DoubleUnitsPur
        {
            get
			{
				return acm;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acm != value)
				{
					object oldValue = settingsBase.DoubleUnitsPur;
					acm = value;
					object newValue = settingsBase.DoubleUnitsPur;
					OnPropertyChanged("DoubleUnitsPur", oldValue, newValue);
				}
			}
        }

        public bool Use3UnitsPu
        {
            get
			{
				return acn;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acn != value)
				{
					object oldValue = settingsBase.Use3UnitsPu;
					acn = value;
					object newValue = settingsBase.Use3UnitsPu;
					OnPropertyChanged("Use3UnitsPu", oldValue, newValue);
				}
			}
        }

        public decimal AutoSaveOrderingInv
        {
            get
			{
				return aco;
			}
            set
			{
				SettingsBase settingsBase = this;
				// Value-only decimal comparison, so a difference in trailing zeros alone never
				// raises a change.
				if (!decimal.Equals(aco, value))
				{
					object oldValue = settingsBase.AutoSaveOrderingInv;
					aco = value;
					object newValue = settingsBase.AutoSaveOrderingInv;
					// Reported as a decimal, not an int, even though it is named like a toggle or
					// count.
					OnPropertyChanged("AutoSaveOrderingInv", oldValue, newValue);
				}
			}
        }

        public bool UpDateBarcode
        {
            get
			{
				return acp;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acp != value)
				{
					object oldValue = settingsBase.UpDateBarcode;
					acp = value;
					object newValue = settingsBase.UpDateBarcode;
					OnPropertyChanged("UpDateBarcode", oldValue, newValue);
				}
			}
        }

        public bool Order_Customer
        {
            get
			{
				return acq;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acq != value)
				{
					object oldValue = settingsBase.Order_Customer;
					acq = value;
					object newValue = settingsBase.Order_Customer;
					// Underscores are part of the name that listeners receive.
					OnPropertyChanged("Order_Customer", oldValue, newValue);
				}
			}
        }

        public bool OrdersUsePrice2
        {
            get
			{
				return acr;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acr != value)
				{
					object oldValue = settingsBase.OrdersUsePrice2;
					acr = value;
					object newValue = settingsBase.OrdersUsePrice2;
					OnPropertyChanged("OrdersUsePrice2", oldValue, newValue);
				}
			}
        }

        public bool OrdersImp2Codes
        {
            get
			{
				return acs;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (acs != value)
				{
					object oldValue = settingsBase.OrdersImp2Codes;
					acs = value;
					object newValue = settingsBase.OrdersImp2Codes;
					OnPropertyChanged("OrdersImp2Codes", oldValue, newValue);
				}
			}
        }
    }
}
