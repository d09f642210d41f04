/*
 * Holds a large set of settings values of types bool, int, float, string and decimal, each exposed
 * as a property over its own private backing field. Every setter follows the same steps. It
 * compares the incoming value with the stored one, and only when they differ does it read the old
 * value through the getter, store the new value, read it back, and pass the property name with
 * both values as object to OnPropertyChanged. Assigning an equal value leaves the field untouched
 * and raises nothing. How equality is tested depends on the type: operator != for bool, int and
 * float, ordinal string.Equals for strings, and decimal.Equals for decimals.
 */
using BootstrapBlazor.Components;
using System;
using System.ComponentModel;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {
        /// <summary>
        /// MarginRight is the only float setting here, and != compares numerically. With NaN
        /// stored, assigning NaN again still counts as a change, because NaN != NaN is true, so it
        /// raises on every such call. 0f and -0f compare equal, so switching between them raises
        /// nothing and the stored sign stays as it was.
        /// </summary>
        public float MarginRight
        {
            get
			{
				return _MarginRight;
			}
            set
			{
				// The local alias only serves the two reads through the getter below. The getter
				// returns _MarginRight unchanged, so those reads equal the field just before and
				// just after the assignment.
				SettingsBase settingsBase = this;
				if (_MarginRight != value)
				{
					// The old value must be read before the assignment; if this read moved after
					// it, oldValue and newValue would both hold the new number and listeners could
					// not tell what changed. Storing the float in an object boxes it, so a handler
					// receives a boxed Single.
					object oldValue = settingsBase.MarginRight;
					_MarginRight = value;
					object newValue = settingsBase.MarginRight;
					// OnPropertyChanged runs only after the field has been written, so anything it
					// triggers that reads MarginRight already sees the new value. If the call
					// throws, the field stays changed, since nothing restores the old value.
					OnPropertyChanged("MarginRight", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// For bool settings the guard makes repeated assignment raise once. Setting true twice in
        /// a row raises on the first call only, while false, then true, then false raises twice.
        /// </summary>
        public bool StockEdit
        {
            get
			{
				return _StockEdit;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_StockEdit != value)
				{
					object oldValue = settingsBase.StockEdit;
					_StockEdit = value;
					object newValue = settingsBase.StockEdit;
					// The name is a plain string literal that the compiler does not bind to the
					// property. Renaming StockEdit without editing this text would keep sending
					// the old name to listeners.
					OnPropertyChanged("StockEdit", oldValue, newValue);
				}
			}
        }

        public bool DtoOneTicket
        {
            get
			{
				return _DtoOneTicket;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_DtoOneTicket != value)
				{
					object oldValue = settingsBase.DtoOneTicket;
					_DtoOneTicket = value;
					object newValue = settingsBase.DtoOneTicket;
					OnPropertyChanged("DtoOneTicket", oldValue, newValue);
				}
			}
        }

        public bool AutoFillCash
        {
            get
			{
				return _AutoFillCash;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_AutoFillCash != value)
				{
					object oldValue = settingsBase.AutoFillCash;
					_AutoFillCash = value;
					object newValue = settingsBase.AutoFillCash;
					OnPropertyChanged("AutoFillCash", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Any int is accepted, including zero and negatives. The setter does no range check, so a
        /// value such as -5 is stored and reported with -5 as the new value.
        /// </summary>
        public int NumericUpDownEndTicket
        {
            get
			{
				return _NumericUpDownEndTicket;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_NumericUpDownEndTicket != value)
				{
					object oldValue = settingsBase.NumericUpDownEndTicket;
					_NumericUpDownEndTicket = value;
					object newValue = settingsBase.NumericUpDownEndTicket;
					// Old and new ints arrive as separate boxed objects. A listener comparing them
					// with == on object compares references, not numbers, so it has to unbox or
					// call Equals to compare the values.
					OnPropertyChanged("NumericUpDownEndTicket", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Stored as a bare int with no check against any set of allowed numbers. An unexpected
        /// value is kept and passed on like any other.
        /// </summary>
        public int DefaultTaxType
        {
            get
			{
				return _DefaultTaxType;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_DefaultTaxType != value)
				{
					object oldValue = settingsBase.DefaultTaxType;
					_DefaultTaxType = value;
					object newValue = settingsBase.DefaultTaxType;
					OnPropertyChanged("DefaultTaxType", oldValue, newValue);
				}
			}
        }

        public bool FacturaNoStock
        {
            get
			{
				return _FacturaNoStock;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_FacturaNoStock != value)
				{
					object oldValue = settingsBase.FacturaNoStock;
					_FacturaNoStock = value;
					object newValue = settingsBase.FacturaNoStock;
					OnPropertyChanged("FacturaNoStock", oldValue, newValue);
				}
			}
        }

        public bool DoubleUnits
        {
            get
			{
				return _DoubleUnits;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_DoubleUnits != value)
				{
					object oldValue = settingsBase.DoubleUnits;
					_DoubleUnits = value;
					object newValue = settingsBase.DoubleUnits;
					OnPropertyChanged("DoubleUnits", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Nothing here ties Use3Units to DoubleUnits. Each setter writes only its own field, so
        /// any combination of the two flags can be stored.
        /// </summary>
        public bool Use3Units
        {
            get
			{
				return _Use3Units;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Use3Units != value)
				{
					object oldValue = settingsBase.Use3Units;
					_Use3Units = value;
					object newValue = settingsBase.Use3Units;
					OnPropertyChanged("Use3Units", oldValue, newValue);
				}
			}
        }

        public bool StockAlert
        {
            get
			{
				return _StockAlert;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_StockAlert != value)
				{
					object oldValue = settingsBase.StockAlert;
					_StockAlert = value;
					object newValue = settingsBase.StockAlert;
					OnPropertyChanged("StockAlert", oldValue, newValue);
				}
			}
        }

        public bool DispPricePucharse
        {
            get
			{
				return _DispPricePucharse;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_DispPricePucharse != value)
				{
					object oldValue = settingsBase.DispPricePucharse;
					_DispPricePucharse = value;
					object newValue = settingsBase.DispPricePucharse;
					OnPropertyChanged("DispPricePucharse", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// The notification name keeps this property's lower-case spelling exactly, so listeners
        /// that match on names must use the same case.
        /// </summary>
        public bool remote_noloadproductlist
        {
            get
			{
				return _remote_noloadproductlist;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_remote_noloadproductlist != value)
				{
					object oldValue = settingsBase.remote_noloadproductlist;
					_remote_noloadproductlist = value;
					object newValue = settingsBase.remote_noloadproductlist;
					OnPropertyChanged("remote_noloadproductlist", oldValue, newValue);
				}
			}
        }

        public bool Remote_User
        {
            get
			{
				return _Remote_User;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Remote_User != value)
				{
					object oldValue = settingsBase.Remote_User;
					_Remote_User = value;
					object newValue = settingsBase.Remote_User;
					OnPropertyChanged("Remote_User", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Backed by the field aah rather than a field named after the property, and both accessors
        /// go through that one field. Code that writes aah directly changes this value without
        /// passing through the setter, so no notification is raised for it.
        /// </summary>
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

        /// <summary>
        /// Strings compare with ordinal string.Equals, which is case-sensitive and accepts nulls.
        /// Changing "abc" to "ABC" raises, null to null does not, and null to "" raises because an
        /// empty string is not null.
        /// </summary>
        public string RType
        {
            get
			{
				return _RType;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_RType, value, System.StringComparison.Ordinal))
				{
					// Strings are reference types, so oldValue here is the stored reference
					// itself. No boxing happens, unlike the bool, int, float and decimal settings.
					object oldValue = settingsBase.RType;
					_RType = value;
					object newValue = settingsBase.RType;
					OnPropertyChanged("RType", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// The text is stored as given; the setter does no lookup or check on its content.
        /// </summary>
        public string PrinterBarCodeName
        {
            get
			{
				return _PrinterBarCodeName;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_PrinterBarCodeName, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.PrinterBarCodeName;
					_PrinterBarCodeName = value;
					object newValue = settingsBase.PrinterBarCodeName;
					OnPropertyChanged("PrinterBarCodeName", oldValue, newValue);
				}
			}
        }

        public bool ShowSqlSelect
        {
            get
			{
				return _ShowSqlSelect;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ShowSqlSelect != value)
				{
					object oldValue = settingsBase.ShowSqlSelect;
					_ShowSqlSelect = value;
					object newValue = settingsBase.ShowSqlSelect;
					OnPropertyChanged("ShowSqlSelect", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// decimal.Equals compares numeric value, not scale. With 1.0m stored, assigning 1.00m
        /// counts as equal, so nothing is raised and the field keeps 1.0m. This can matter wherever
        /// the stored value is later formatted.
        /// </summary>
        public decimal AlbaranP
        {
            get
			{
				return _AlbaranP;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!decimal.Equals(_AlbaranP, value))
				{
					object oldValue = settingsBase.AlbaranP;
					_AlbaranP = value;
					object newValue = settingsBase.AlbaranP;
					// Decimal old and new values reach the handler boxed as System.Decimal.
					OnPropertyChanged("AlbaranP", oldValue, newValue);
				}
			}
        }

        public decimal FacturaP
        {
            get
			{
				return _FacturaP;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!decimal.Equals(_FacturaP, value))
				{
					object oldValue = settingsBase.FacturaP;
					_FacturaP = value;
					object newValue = settingsBase.FacturaP;
					OnPropertyChanged("FacturaP", oldValue, newValue);
				}
			}
        }

        public bool ShowPListWhen2SameBarcode
        {
            get
			{
				return _ShowPListWhen2SameBarcode;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ShowPListWhen2SameBarcode != value)
				{
					object oldValue = settingsBase.ShowPListWhen2SameBarcode;
					_ShowPListWhen2SameBarcode = value;
					object newValue = settingsBase.ShowPListWhen2SameBarcode;
					OnPropertyChanged("ShowPListWhen2SameBarcode", oldValue, newValue);
				}
			}
        }

        public bool EAN13
        {
            get
			{
				return _EAN13;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_EAN13 != value)
				{
					object oldValue = settingsBase.EAN13;
					_EAN13 = value;
					object newValue = settingsBase.EAN13;
					OnPropertyChanged("EAN13", oldValue, newValue);
				}
			}
        }

        public bool AfterAddProductTransToSale
        {
            get
			{
				return _AfterAddProductTransToSale;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_AfterAddProductTransToSale != value)
				{
					object oldValue = settingsBase.AfterAddProductTransToSale;
					_AfterAddProductTransToSale = value;
					object newValue = settingsBase.AfterAddProductTransToSale;
					OnPropertyChanged("AfterAddProductTransToSale", oldValue, newValue);
				}
			}
        }

        public bool prnPrductPuchasePrice
        {
            get
			{
				return _prnPrductPuchasePrice;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_prnPrductPuchasePrice != value)
				{
					object oldValue = settingsBase.prnPrductPuchasePrice;
					_prnPrductPuchasePrice = value;
					object newValue = settingsBase.prnPrductPuchasePrice;
					OnPropertyChanged("prnPrductPuchasePrice", oldValue, newValue);
				}
			}
        }

        public bool prnStockNoCalcMzero
        {
            get
			{
				return _prnStockNoCalcMzero;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_prnStockNoCalcMzero != value)
				{
					object oldValue = settingsBase.prnStockNoCalcMzero;
					_prnStockNoCalcMzero = value;
					object newValue = settingsBase.prnStockNoCalcMzero;
					OnPropertyChanged("prnStockNoCalcMzero", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Any string is stored, including null or text of any length; the setter checks neither
        /// its content nor its length.
        /// </summary>
        public string EAN13First
        {
            get
			{
				return _EAN13First;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_EAN13First, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.EAN13First;
					_EAN13First = value;
					object newValue = settingsBase.EAN13First;
					OnPropertyChanged("EAN13First", oldValue, newValue);
				}
			}
        }

        public bool OrderUseBarCode
        {
            get
			{
				return _OrderUseBarCode;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_OrderUseBarCode != value)
				{
					object oldValue = settingsBase.OrderUseBarCode;
					_OrderUseBarCode = value;
					object newValue = settingsBase.OrderUseBarCode;
					OnPropertyChanged("OrderUseBarCode", oldValue, newValue);
				}
			}
        }

        public bool A4AlbarabPrintHead
        {
            get
			{
				return _A4AlbarabPrintHead;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_A4AlbarabPrintHead != value)
				{
					object oldValue = settingsBase.A4AlbarabPrintHead;
					_A4AlbarabPrintHead = value;
					object newValue = settingsBase.A4AlbarabPrintHead;
					OnPropertyChanged("A4AlbarabPrintHead", oldValue, newValue);
				}
			}
        }

        public bool ProductListSmartFill
        {
            get
			{
				return _ProductListSmartFill;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProductListSmartFill != value)
				{
					object oldValue = settingsBase.ProductListSmartFill;
					_ProductListSmartFill = value;
					object newValue = settingsBase.ProductListSmartFill;
					OnPropertyChanged("ProductListSmartFill", oldValue, newValue);
				}
			}
        }

        public bool CustomerSmartFill
        {
            get
			{
				return _CustomerSmartFill;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_CustomerSmartFill != value)
				{
					object oldValue = settingsBase.CustomerSmartFill;
					_CustomerSmartFill = value;
					object newValue = settingsBase.CustomerSmartFill;
					OnPropertyChanged("CustomerSmartFill", oldValue, newValue);
				}
			}
        }

        public bool Vista
        {
            get
			{
				return _Vista;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Vista != value)
				{
					object oldValue = settingsBase.Vista;
					_Vista = value;
					object newValue = settingsBase.Vista;
					OnPropertyChanged("Vista", oldValue, newValue);
				}
			}
        }

        public bool PrnTicketUnicode
        {
            get
			{
				return _PrnTicketUnicode;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_PrnTicketUnicode != value)
				{
					object oldValue = settingsBase.PrnTicketUnicode;
					_PrnTicketUnicode = value;
					object newValue = settingsBase.PrnTicketUnicode;
					OnPropertyChanged("PrnTicketUnicode", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// The four ProductListShowUni flags are separate bools. Setting one raises only its own
        /// event and leaves the other three unchanged.
        /// </summary>
        public bool ProductListShowUni2Instock
        {
            get
			{
				return _ProductListShowUni2Instock;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProductListShowUni2Instock != value)
				{
					object oldValue = settingsBase.ProductListShowUni2Instock;
					_ProductListShowUni2Instock = value;
					object newValue = settingsBase.ProductListShowUni2Instock;
					OnPropertyChanged("ProductListShowUni2Instock", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni3Instock
        {
            get
			{
				return _ProductListShowUni3Instock;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProductListShowUni3Instock != value)
				{
					object oldValue = settingsBase.ProductListShowUni3Instock;
					_ProductListShowUni3Instock = value;
					object newValue = settingsBase.ProductListShowUni3Instock;
					OnPropertyChanged("ProductListShowUni3Instock", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni2
        {
            get
			{
				return _ProductListShowUni2;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProductListShowUni2 != value)
				{
					object oldValue = settingsBase.ProductListShowUni2;
					_ProductListShowUni2 = value;
					object newValue = settingsBase.ProductListShowUni2;
					OnPropertyChanged("ProductListShowUni2", oldValue, newValue);
				}
			}
        }

        public bool ProductListShowUni3
        {
            get
			{
				return _ProductListShowUni3;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProductListShowUni3 != value)
				{
					object oldValue = settingsBase.ProductListShowUni3;
					_ProductListShowUni3 = value;
					object newValue = settingsBase.ProductListShowUni3;
					OnPropertyChanged("ProductListShowUni3", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Ordinal comparison looks at characters, not references. Assigning a separately built
        /// string with the same characters as the stored one raises nothing.
        /// </summary>
        public string DefaultAlmacen
        {
            get
			{
				return _DefaultAlmacen;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_DefaultAlmacen, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.DefaultAlmacen;
					_DefaultAlmacen = value;
					object newValue = settingsBase.DefaultAlmacen;
					OnPropertyChanged("DefaultAlmacen", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Stored independently of DefaultAlmacen and of OrderCheckStock. Setting this flag neither
        /// checks that DefaultAlmacen holds text nor changes the other flag.
        /// </summary>
        public bool OrderCheckStockInDefaultAlmacen
        {
            get
			{
				return _OrderCheckStockInDefaultAlmacen;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_OrderCheckStockInDefaultAlmacen != value)
				{
					object oldValue = settingsBase.OrderCheckStockInDefaultAlmacen;
					_OrderCheckStockInDefaultAlmacen = value;
					object newValue = settingsBase.OrderCheckStockInDefaultAlmacen;
					OnPropertyChanged("OrderCheckStockInDefaultAlmacen", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Holds any text given to it and never parses it as a number. "1.10" and "1.1" are simply
        /// different strings, so changing one to the other raises an event.
        /// </summary>
        public string Version
        {
            get
			{
				return _Version;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_Version, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.Version;
					_Version = value;
					object newValue = settingsBase.Version;
					OnPropertyChanged("Version", oldValue, newValue);
				}
			}
        }

        public bool prnTicketUserCode
        {
            get
			{
				return _prnTicketUserCode;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_prnTicketUserCode != value)
				{
					object oldValue = settingsBase.prnTicketUserCode;
					_prnTicketUserCode = value;
					object newValue = settingsBase.prnTicketUserCode;
					OnPropertyChanged("prnTicketUserCode", oldValue, newValue);
				}
			}
        }

        public bool productPic2Monitor
        {
            get
			{
				return _productPic2Monitor;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_productPic2Monitor != value)
				{
					object oldValue = settingsBase.productPic2Monitor;
					_productPic2Monitor = value;
					object newValue = settingsBase.productPic2Monitor;
					OnPropertyChanged("productPic2Monitor", oldValue, newValue);
				}
			}
        }

        public bool prnOrderTop
        {
            get
			{
				return _prnOrderTop;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_prnOrderTop != value)
				{
					object oldValue = settingsBase.prnOrderTop;
					_prnOrderTop = value;
					object newValue = settingsBase.prnOrderTop;
					OnPropertyChanged("prnOrderTop", oldValue, newValue);
				}
			}
        }

        public bool ProductUpdateLowPrice
        {
            get
			{
				return _ProductUpdateLowPrice;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProductUpdateLowPrice != value)
				{
					object oldValue = settingsBase.ProductUpdateLowPrice;
					_ProductUpdateLowPrice = value;
					object newValue = settingsBase.ProductUpdateLowPrice;
					OnPropertyChanged("ProductUpdateLowPrice", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// No sign or range check is made, so negative amounts are stored as given.
        /// </summary>
        public decimal PPPPrice
        {
            get
			{
				return _PPPPrice;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!decimal.Equals(_PPPPrice, value))
				{
					object oldValue = settingsBase.PPPPrice;
					_PPPPrice = value;
					object newValue = settingsBase.PPPPrice;
					OnPropertyChanged("PPPPrice", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Independent of PPPPrice: neither setter touches the other's field, so turning this flag
        /// on leaves the amount as it was.
        /// </summary>
        public bool PPP
        {
            get
			{
				return _PPP;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_PPP != value)
				{
					object oldValue = settingsBase.PPP;
					_PPP = value;
					object newValue = settingsBase.PPP;
					OnPropertyChanged("PPP", oldValue, newValue);
				}
			}
        }

        public bool PrnHead1
        {
            get
			{
				return _PrnHead1;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_PrnHead1 != value)
				{
					object oldValue = settingsBase.PrnHead1;
					_PrnHead1 = value;
					object newValue = settingsBase.PrnHead1;
					OnPropertyChanged("PrnHead1", oldValue, newValue);
				}
			}
        }

        public bool PrnHead2
        {
            get
			{
				return _PrnHead2;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_PrnHead2 != value)
				{
					object oldValue = settingsBase.PrnHead2;
					_PrnHead2 = value;
					object newValue = settingsBase.PrnHead2;
					OnPropertyChanged("PrnHead2", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// No bounds are applied, so any decimal is accepted, including values above 100 or below
        /// zero.
        /// </summary>
        public decimal INVOICE_PERCENT
        {
            get
			{
				return _INVOICE_PERCENT;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!decimal.Equals(_INVOICE_PERCENT, value))
				{
					object oldValue = settingsBase.INVOICE_PERCENT;
					_INVOICE_PERCENT = value;
					object newValue = settingsBase.INVOICE_PERCENT;
					OnPropertyChanged("INVOICE_PERCENT", oldValue, newValue);
				}
			}
        }

        public string RopaName
        {
            get
			{
				return _RopaName;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_RopaName, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.RopaName;
					_RopaName = value;
					object newValue = settingsBase.RopaName;
					OnPropertyChanged("RopaName", oldValue, newValue);
				}
			}
        }

        public bool OrderReportFillAll
        {
            get
			{
				return _OrderReportFillAll;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_OrderReportFillAll != value)
				{
					object oldValue = settingsBase.OrderReportFillAll;
					_OrderReportFillAll = value;
					object newValue = settingsBase.OrderReportFillAll;
					OnPropertyChanged("OrderReportFillAll", oldValue, newValue);
				}
			}
        }

        public int ComboBoxSqlType
        {
            get
			{
				return _ComboBoxSqlType;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ComboBoxSqlType != value)
				{
					object oldValue = settingsBase.ComboBoxSqlType;
					_ComboBoxSqlType = value;
					object newValue = settingsBase.ComboBoxSqlType;
					OnPropertyChanged("ComboBoxSqlType", oldValue, newValue);
				}
			}
        }

        public bool PloadSpeed
        {
            get
			{
				return _PloadSpeed;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_PloadSpeed != value)
				{
					object oldValue = settingsBase.PloadSpeed;
					_PloadSpeed = value;
					object newValue = settingsBase.PloadSpeed;
					OnPropertyChanged("PloadSpeed", oldValue, newValue);
				}
			}
        }

        public bool Debug_ReflashOrders
        {
            get
			{
				return _Debug_ReflashOrders;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Debug_ReflashOrders != value)
				{
					object oldValue = settingsBase.Debug_ReflashOrders;
					_Debug_ReflashOrders = value;
					object newValue = settingsBase.Debug_ReflashOrders;
					OnPropertyChanged("Debug_ReflashOrders", oldValue, newValue);
				}
			}
        }

        public bool Order_Out_Pedido
        {
            get
			{
				return _Order_Out_Pedido;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Order_Out_Pedido != value)
				{
					object oldValue = settingsBase.Order_Out_Pedido;
					_Order_Out_Pedido = value;
					object newValue = settingsBase.Order_Out_Pedido;
					OnPropertyChanged("Order_Out_Pedido", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// null is accepted. Assigning null over "x" raises with a null new value, and assigning
        /// null again then raises nothing.
        /// </summary>
        public string DefaultUnit2
        {
            get
			{
				return _DefaultUnit2;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!string.Equals(_DefaultUnit2, value, System.StringComparison.Ordinal))
				{
					object oldValue = settingsBase.DefaultUnit2;
					_DefaultUnit2 = value;
					object newValue = settingsBase.DefaultUnit2;
					OnPropertyChanged("DefaultUnit2", oldValue, newValue);
				}
			}
        }

        public bool PrnNifAlways
        {
            get
			{
				return _PrnNifAlways;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_PrnNifAlways != value)
				{
					object oldValue = settingsBase.PrnNifAlways;
					_PrnNifAlways = value;
					object newValue = settingsBase.PrnNifAlways;
					OnPropertyChanged("PrnNifAlways", oldValue, newValue);
				}
			}
        }

        public bool BG
        {
            get
			{
				return _BG;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_BG != value)
				{
					object oldValue = settingsBase.BG;
					_BG = value;
					object newValue = settingsBase.BG;
					OnPropertyChanged("BG", oldValue, newValue);
				}
			}
        }

        public bool MainSaveLocation
        {
            get
			{
				return _MainSaveLocation;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_MainSaveLocation != value)
				{
					object oldValue = settingsBase.MainSaveLocation;
					_MainSaveLocation = value;
					object newValue = settingsBase.MainSaveLocation;
					OnPropertyChanged("MainSaveLocation", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Height and width are separate properties, so a resize that sets both raises two events,
        /// one per property, in the order the caller assigns them. A handler reacting to the first
        /// still sees the other dimension at its previous value.
        /// </summary>
        public int MainHeight
        {
            get
			{
				return _MainHeight;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_MainHeight != value)
				{
					object oldValue = settingsBase.MainHeight;
					_MainHeight = value;
					object newValue = settingsBase.MainHeight;
					OnPropertyChanged("MainHeight", oldValue, newValue);
				}
			}
        }

        public int MainWidth
        {
            get
			{
				return _MainWidth;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_MainWidth != value)
				{
					object oldValue = settingsBase.MainWidth;
					_MainWidth = value;
					object newValue = settingsBase.MainWidth;
					OnPropertyChanged("MainWidth", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Stored as a bool, so it holds only true or false, unlike PrinterBarCodeName, which holds
        /// a string.
        /// </summary>
        public bool BarCodeName
        {
            get
			{
				return _BarCodeName;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_BarCodeName != value)
				{
					object oldValue = settingsBase.BarCodeName;
					_BarCodeName = value;
					object newValue = settingsBase.BarCodeName;
					OnPropertyChanged("BarCodeName", oldValue, newValue);
				}
			}
        }

        public bool AskPrn
        {
            get
			{
				return _AskPrn;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_AskPrn != value)
				{
					object oldValue = settingsBase.AskPrn;
					_AskPrn = value;
					object newValue = settingsBase.AskPrn;
					OnPropertyChanged("AskPrn", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Follows the same pattern as the other flags: stored in _li and reported under the name
        /// "li".
        /// </summary>
        public bool li
        {
            get
			{
				return _li;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_li != value)
				{
					object oldValue = settingsBase.li;
					_li = value;
					object newValue = settingsBase.li;
					OnPropertyChanged("li", oldValue, newValue);
				}
			}
        }

        public bool ProNameSave
        {
            get
			{
				return _ProNameSave;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_ProNameSave != value)
				{
					object oldValue = settingsBase.ProNameSave;
					_ProNameSave = value;
					object newValue = settingsBase.ProNameSave;
					OnPropertyChanged("ProNameSave", oldValue, newValue);
				}
			}
        }

        public bool OrderCheckStock
        {
            get
			{
				return _OrderCheckStock;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_OrderCheckStock != value)
				{
					object oldValue = settingsBase.OrderCheckStock;
					_OrderCheckStock = value;
					object newValue = settingsBase.OrderCheckStock;
					OnPropertyChanged("OrderCheckStock", oldValue, newValue);
				}
			}
        }

        public bool Todo1002
        {
            get
			{
				return _Todo1002;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Todo1002 != value)
				{
					object oldValue = settingsBase.Todo1002;
					_Todo1002 = value;
					object newValue = settingsBase.Todo1002;
					OnPropertyChanged("Todo1002", oldValue, newValue);
				}
			}
        }

        public bool Todo1003
        {
            get
			{
				return _Todo1003;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Todo1003 != value)
				{
					object oldValue = settingsBase.Todo1003;
					_Todo1003 = value;
					object newValue = settingsBase.Todo1003;
					OnPropertyChanged("Todo1003", oldValue, newValue);
				}
			}
        }

        public bool KeySentTab
        {
            get
			{
				return _KeySentTab;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_KeySentTab != value)
				{
					object oldValue = settingsBase.KeySentTab;
					_KeySentTab = value;
					object newValue = settingsBase.KeySentTab;
					OnPropertyChanged("KeySentTab", oldValue, newValue);
				}
			}
        }

        public bool MainShowShoutDown
        {
            get
			{
				return _MainShowShoutDown;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_MainShowShoutDown != value)
				{
					object oldValue = settingsBase.MainShowShoutDown;
					_MainShowShoutDown = value;
					object newValue = settingsBase.MainShowShoutDown;
					OnPropertyChanged("MainShowShoutDown", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Any int is kept, zero and negatives included. The setter sets no minimum, so 0 is stored
        /// and reported just like 1000.
        /// </summary>
        public int LoginSQLTimer_Interval
        {
            get
			{
				return _LoginSQLTimer_Interval;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_LoginSQLTimer_Interval != value)
				{
					object oldValue = settingsBase.LoginSQLTimer_Interval;
					_LoginSQLTimer_Interval = value;
					object newValue = settingsBase.LoginSQLTimer_Interval;
					OnPropertyChanged("LoginSQLTimer_Interval", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// Has its own backing field and notification name, separate from DoubleUnits, so one can
        /// be true while the other is false.
        /// </summary>
        public bool DoubleUnitsPur
        {
            get
			{
				return _DoubleUnitsPur;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_DoubleUnitsPur != value)
				{
					object oldValue = settingsBase.DoubleUnitsPur;
					_DoubleUnitsPur = value;
					object newValue = settingsBase.DoubleUnitsPur;
					OnPropertyChanged("DoubleUnitsPur", oldValue, newValue);
				}
			}
        }

        public bool Use3UnitsPu
        {
            get
			{
				return _Use3UnitsPu;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Use3UnitsPu != value)
				{
					object oldValue = settingsBase.Use3UnitsPu;
					_Use3UnitsPu = value;
					object newValue = settingsBase.Use3UnitsPu;
					OnPropertyChanged("Use3UnitsPu", oldValue, newValue);
				}
			}
        }

        /// <summary>
        /// A decimal, so fractional values such as 2.5m are kept exactly. As with the other decimal
        /// settings, assigning 2.50m over 2.5m counts as no change.
        /// </summary>
        public decimal AutoSaveOrderingInv
        {
            get
			{
				return _AutoSaveOrderingInv;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (!decimal.Equals(_AutoSaveOrderingInv, value))
				{
					object oldValue = settingsBase.AutoSaveOrderingInv;
					_AutoSaveOrderingInv = value;
					object newValue = settingsBase.AutoSaveOrderingInv;
					OnPropertyChanged("AutoSaveOrderingInv", oldValue, newValue);
				}
			}
        }

        public bool UpDateBarcode
        {
            get
			{
				return _UpDateBarcode;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_UpDateBarcode != value)
				{
					object oldValue = settingsBase.UpDateBarcode;
					_UpDateBarcode = value;
					object newValue = settingsBase.UpDateBarcode;
					OnPropertyChanged("UpDateBarcode", oldValue, newValue);
				}
			}
        }

        public bool Order_Customer
        {
            get
			{
				return _Order_Customer;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_Order_Customer != value)
				{
					object oldValue = settingsBase.Order_Customer;
					_Order_Customer = value;
					object newValue = settingsBase.Order_Customer;
					OnPropertyChanged("Order_Customer", oldValue, newValue);
				}
			}
        }

        public bool OrdersUsePrice2
        {
            get
			{
				return _OrdersUsePrice2;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_OrdersUsePrice2 != value)
				{
					object oldValue = settingsBase.OrdersUsePrice2;
					_OrdersUsePrice2 = value;
					object newValue = settingsBase.OrdersUsePrice2;
					OnPropertyChanged("OrdersUsePrice2", oldValue, newValue);
				}
			}
        }

        public bool OrdersImp2Codes
        {
            get
			{
				return _OrdersImp2Codes;
			}
            set
			{
				SettingsBase settingsBase = this;
				if (_OrdersImp2Codes != value)
				{
					object oldValue = settingsBase.OrdersImp2Codes;
					_OrdersImp2Codes = value;
					object newValue = settingsBase.OrdersImp2Codes;
					// The field is written before this call, so a nested assignment made while the
					// call runs compares against the new value. Assigning the same value back
					// raises nothing, while a different value raises a second, nested event before
					// this call returns.
					OnPropertyChanged("OrdersImp2Codes", oldValue, newValue);
				}
			}
        }
    }
}
