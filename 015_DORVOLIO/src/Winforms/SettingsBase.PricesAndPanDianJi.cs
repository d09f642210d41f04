using BootstrapBlazor.Components;
using System;
using System.ComponentModel;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {

		/// <summary>
		/// Every property in this class follows one pattern. An equal value returns at once, so no
		/// notification is raised for a write that changes nothing; otherwise the old value is
		/// captured, the field is replaced, and OnPropertyChanged receives the name with the old
		/// and new values.
		/// </summary>
		public  string exchange_rate
		{
			// The getter returns the backing field directly, with no default, so an unset string
			// reads as null.
			get => act;
			set
			{
				// Ordinal comparison means a change in letter case alone, such as "abc" to "ABC",
				// counts as a change and raises the notification. Two nulls compare equal and are
				// skipped, but null and an empty string differ, so switching between them
				// notifies.
				if (string.Equals(act, value, StringComparison.Ordinal)) return;
				// The old value must be read before the field is written. Moving this line below
				// the assignment would report the new value as both old and new.
				var old =  exchange_rate;
				act = value;
				// Reading back through the getter rather than reusing the parameter means the
				// notification reports what the property now returns.
				var cu =  exchange_rate;
				// The notification fires only after the field holds the new value, so a handler
				// that reads the property sees the current setting.
				OnPropertyChanged(nameof(exchange_rate), old, cu);
			}
		}


		public  bool Order_SaveErrAutoCopy
		{
			get => acu;
			set
			{
				// For a bool this early return means a notification always reports a flip: old is
				// the negation of the new value.
				if (acu == value) return;
				var old =  Order_SaveErrAutoCopy;
				acu = value;
				var cu =  Order_SaveErrAutoCopy;
				OnPropertyChanged(nameof(Order_SaveErrAutoCopy), old, cu);
			}
		}


		public  bool Barcode0NoPrint
		{
			get => acv;
			set
			{
				if (acv == value) return;
				var old =  Barcode0NoPrint;
				acv = value;
				var cu =  Barcode0NoPrint;
				OnPropertyChanged(nameof(Barcode0NoPrint), old, cu);
			}
		}


		public  string DBphDir
		{
			get => acw;
			set
			{
				// Paths are compared ordinally. Two spellings of the same folder that differ only
				// in case or in a trailing separator are treated as different values.
				if (string.Equals(acw, value, StringComparison.Ordinal)) return;
				var old =  DBphDir;
				acw = value;
				var cu =  DBphDir;
				OnPropertyChanged(nameof(DBphDir), old, cu);
			}
		}


		public  string RopaCategory
		{
			get => acx;
			set
			{
				if (string.Equals(acx, value, StringComparison.Ordinal)) return;
				var old =  RopaCategory;
				acx = value;
				var cu =  RopaCategory;
				OnPropertyChanged(nameof(RopaCategory), old, cu);
			}
		}


		public  bool StartWaitSqlArriveb
		{
			get => acy;
			set
			{
				if (acy == value) return;
				var old =  StartWaitSqlArriveb;
				acy = value;
				var cu =  StartWaitSqlArriveb;
				OnPropertyChanged(nameof(StartWaitSqlArriveb), old, cu);
			}
		}


		public  bool DebugDispSQL
		{
			get => acz;
			set
			{
				if (acz == value) return;
				var old =  DebugDispSQL;
				acz = value;
				var cu =  DebugDispSQL;
				OnPropertyChanged(nameof(DebugDispSQL), old, cu);
			}
		}


		public  bool OrderNOPerStockF
		{
			get => ada;
			set
			{
				if (ada == value) return;
				var old =  OrderNOPerStockF;
				ada = value;
				var cu =  OrderNOPerStockF;
				OnPropertyChanged(nameof(OrderNOPerStockF), old, cu);
			}
		}


		public  bool OrderSaveTime
		{
			get => adb;
			set
			{
				if (adb == value) return;
				var old =  OrderSaveTime;
				adb = value;
				var cu =  OrderSaveTime;
				OnPropertyChanged(nameof(OrderSaveTime), old, cu);
			}
		}


		public  int ProductStatus
		{
			get => adc;
			set
			{
				// Integer equality skips repeated writes of the same number, so binding a control
				// that echoes its value back does not cause a second notification.
				if (adc == value) return;
				var old =  ProductStatus;
				adc = value;
				var cu =  ProductStatus;
				OnPropertyChanged(nameof(ProductStatus), old, cu);
			}
		}


		public  bool RunOnly
		{
			get => ade;
			set
			{
				if (ade == value) return;
				var old =  RunOnly;
				ade = value;
				var cu =  RunOnly;
				OnPropertyChanged(nameof(RunOnly), old, cu);
			}
		}


		public  decimal Price1
		{
			get => adf;
			set
			{
				// decimal.Equals compares numeric value only, not scale. Setting 1.00 over a
				// stored 1.0 returns here with no notification, and the stored 1.0 keeps its
				// original scale.
				if (decimal.Equals(adf, value)) return;
				// Same order as the string and bool setters: capture old, assign, read back, then
				// notify.
				var old =  Price1;
				adf = value;
				var cu =  Price1;
				OnPropertyChanged(nameof(Price1), old, cu);
			}
		}


		public  decimal Price2
		{
			get => adg;
			set
			{
				if (decimal.Equals(adg, value)) return;
				var old =  Price2;
				adg = value;
				var cu =  Price2;
				OnPropertyChanged(nameof(Price2), old, cu);
			}
		}


		public  decimal PriceBuy
		{
			get => adh;
			set
			{
				if (decimal.Equals(adh, value)) return;
				var old =  PriceBuy;
				adh = value;
				var cu =  PriceBuy;
				OnPropertyChanged(nameof(PriceBuy), old, cu);
			}
		}


		public  bool orders_Pic_show
		{
			get => adi;
			set
			{
				if (adi == value) return;
				var old =  orders_Pic_show;
				adi = value;
				var cu =  orders_Pic_show;
				OnPropertyChanged(nameof(orders_Pic_show), old, cu);
			}
		}


		public  bool Orders_SQLSave_Orders
		{
			get => adj;
			set
			{
				if (adj == value) return;
				var old =  Orders_SQLSave_Orders;
				adj = value;
				var cu =  Orders_SQLSave_Orders;
				OnPropertyChanged(nameof(Orders_SQLSave_Orders), old, cu);
			}
		}


		public  bool Orders_SQLSave_Order_Details
		{
			get => adk;
			set
			{
				if (adk == value) return;
				var old =  Orders_SQLSave_Order_Details;
				adk = value;
				var cu =  Orders_SQLSave_Order_Details;
				OnPropertyChanged(nameof(Orders_SQLSave_Order_Details), old, cu);
			}
		}


		/// <summary>
		/// Any decimal is accepted, including zero and negatives.
		/// </summary>
		public  decimal DSPLine
		{
			get => adl;
			set
			{
				if (decimal.Equals(adl, value)) return;
				var old =  DSPLine;
				adl = value;
				var cu =  DSPLine;
				OnPropertyChanged(nameof(DSPLine), old, cu);
			}
		}


		public  bool prnLPT
		{
			get => adm;
			set
			{
				if (adm == value) return;
				var old =  prnLPT;
				adm = value;
				var cu =  prnLPT;
				OnPropertyChanged(nameof(prnLPT), old, cu);
			}
		}


		/// <summary>
		/// The font size is stored as a decimal without range checks. Zero or negative sizes pass
		/// through unchanged.
		/// </summary>
		public  decimal prn_LPTFont
		{
			get => adn;
			set
			{
				if (decimal.Equals(adn, value)) return;
				var old =  prn_LPTFont;
				adn = value;
				var cu =  prn_LPTFont;
				OnPropertyChanged(nameof(prn_LPTFont), old, cu);
			}
		}


		public  bool product_food
		{
			get => ado;
			set
			{
				if (ado == value) return;
				var old =  product_food;
				ado = value;
				var cu =  product_food;
				OnPropertyChanged(nameof(product_food), old, cu);
			}
		}


		public  string CusText
		{
			get => adp;
			set
			{
				// A null value is stored as given. Nothing here trims or replaces it with an empty
				// string, so readers of this property must handle null.
				if (string.Equals(adp, value, StringComparison.Ordinal)) return;
				var old =  CusText;
				adp = value;
				var cu =  CusText;
				OnPropertyChanged(nameof(CusText), old, cu);
			}
		}


		public  bool CashDCtrlByAdmin
		{
			get => adq;
			set
			{
				if (adq == value) return;
				var old =  CashDCtrlByAdmin;
				adq = value;
				var cu =  CashDCtrlByAdmin;
				OnPropertyChanged(nameof(CashDCtrlByAdmin), old, cu);
			}
		}


		public  bool AutoAddUserCode
		{
			get => adr;
			set
			{
				if (adr == value) return;
				var old =  AutoAddUserCode;
				adr = value;
				var cu =  AutoAddUserCode;
				OnPropertyChanged(nameof(AutoAddUserCode), old, cu);
			}
		}


		/// <summary>
		/// The port name is kept as free text. No check is made here that it names an existing
		/// port.
		/// </summary>
		public  string POSNET_PORT
		{
			get => ads;
			set
			{
				if (string.Equals(ads, value, StringComparison.Ordinal)) return;
				var old =  POSNET_PORT;
				ads = value;
				var cu =  POSNET_PORT;
				OnPropertyChanged(nameof(POSNET_PORT), old, cu);
			}
		}


		public  decimal DefaultPriceValue
		{
			get => adt;
			set
			{
				if (decimal.Equals(adt, value)) return;
				var old =  DefaultPriceValue;
				adt = value;
				var cu =  DefaultPriceValue;
				OnPropertyChanged(nameof(DefaultPriceValue), old, cu);
			}
		}


		public  string Orders_Cus_AlbaranPath
		{
			get => adu;
			set
			{
				if (string.Equals(adu, value, StringComparison.Ordinal)) return;
				var old =  Orders_Cus_AlbaranPath;
				adu = value;
				var cu =  Orders_Cus_AlbaranPath;
				OnPropertyChanged(nameof(Orders_Cus_AlbaranPath), old, cu);
			}
		}


		public  string Orders_Cus_FacturaPath
		{
			get => adv;
			set
			{
				if (string.Equals(adv, value, StringComparison.Ordinal)) return;
				var old =  Orders_Cus_FacturaPath;
				adv = value;
				var cu =  Orders_Cus_FacturaPath;
				OnPropertyChanged(nameof(Orders_Cus_FacturaPath), old, cu);
			}
		}


		public  bool prnOrderTAX
		{
			get => adw;
			set
			{
				if (adw == value) return;
				var old =  prnOrderTAX;
				adw = value;
				var cu =  prnOrderTAX;
				OnPropertyChanged(nameof(prnOrderTAX), old, cu);
			}
		}


		public  bool PrnTicketSplit
		{
			get => adx;
			set
			{
				if (adx == value) return;
				var old =  PrnTicketSplit;
				adx = value;
				var cu =  PrnTicketSplit;
				OnPropertyChanged(nameof(PrnTicketSplit), old, cu);
			}
		}


		public  bool PrnTicketSplit2
		{
			get => ady;
			set
			{
				if (ady == value) return;
				var old =  PrnTicketSplit2;
				ady = value;
				var cu =  PrnTicketSplit2;
				OnPropertyChanged(nameof(PrnTicketSplit2), old, cu);
			}
		}


		/// <summary>
		/// Like the other port settings, any string is accepted unchanged, including null or an
		/// empty string.
		/// </summary>
		public  string DirectPrint_Port
		{
			get => adz;
			set
			{
				if (string.Equals(adz, value, StringComparison.Ordinal)) return;
				var old =  DirectPrint_Port;
				adz = value;
				var cu =  DirectPrint_Port;
				OnPropertyChanged(nameof(DirectPrint_Port), old, cu);
			}
		}


		public  bool BarcodeRemark
		{
			get => aea;
			set
			{
				if (aea == value) return;
				var old =  BarcodeRemark;
				aea = value;
				var cu =  BarcodeRemark;
				OnPropertyChanged(nameof(BarcodeRemark), old, cu);
			}
		}


		public  bool CajeroNoOption
		{
			get => aeb;
			set
			{
				if (aeb == value) return;
				var old =  CajeroNoOption;
				aeb = value;
				var cu =  CajeroNoOption;
				OnPropertyChanged(nameof(CajeroNoOption), old, cu);
			}
		}


		public  bool PuchaseInputPreBarcode
		{
			get => aec;
			set
			{
				if (aec == value) return;
				var old =  PuchaseInputPreBarcode;
				aec = value;
				var cu =  PuchaseInputPreBarcode;
				OnPropertyChanged(nameof(PuchaseInputPreBarcode), old, cu);
			}
		}


		public  bool OrdersOutPutPrebarcodeRemark
		{
			get => aed;
			set
			{
				if (aed == value) return;
				var old =  OrdersOutPutPrebarcodeRemark;
				aed = value;
				var cu =  OrdersOutPutPrebarcodeRemark;
				OnPropertyChanged(nameof(OrdersOutPutPrebarcodeRemark), old, cu);
			}
		}


		public  string NewVV
		{
			get => aee;
			set
			{
				if (string.Equals(aee, value, StringComparison.Ordinal)) return;
				var old =  NewVV;
				aee = value;
				var cu =  NewVV;
				OnPropertyChanged(nameof(NewVV), old, cu);
			}
		}


		public  bool NoShowOID
		{
			get => aef;
			set
			{
				if (aef == value) return;
				var old =  NoShowOID;
				aef = value;
				var cu =  NoShowOID;
				OnPropertyChanged(nameof(NoShowOID), old, cu);
			}
		}


		/// <summary>
		/// The timeout is stored as given. Zero or negative values are not rejected here.
		/// </summary>
		public  decimal PreBarcodeAutoSelectTimeOut
		{
			get => aeg;
			set
			{
				if (decimal.Equals(aeg, value)) return;
				var old =  PreBarcodeAutoSelectTimeOut;
				aeg = value;
				var cu =  PreBarcodeAutoSelectTimeOut;
				OnPropertyChanged(nameof(PreBarcodeAutoSelectTimeOut), old, cu);
			}
		}


		public  bool PreBarcodeMuitCodesAutoSelect
		{
			get => aeh;
			set
			{
				if (aeh == value) return;
				var old =  PreBarcodeMuitCodesAutoSelect;
				aeh = value;
				var cu =  PreBarcodeMuitCodesAutoSelect;
				OnPropertyChanged(nameof(PreBarcodeMuitCodesAutoSelect), old, cu);
			}
		}


		public  bool ShowA1
		{
			get => aei;
			set
			{
				if (aei == value) return;
				var old =  ShowA1;
				aei = value;
				var cu =  ShowA1;
				OnPropertyChanged(nameof(ShowA1), old, cu);
			}
		}


		public  bool ShowA2
		{
			get => aej;
			set
			{
				if (aej == value) return;
				var old =  ShowA2;
				aej = value;
				var cu =  ShowA2;
				OnPropertyChanged(nameof(ShowA2), old, cu);
			}
		}


		public  bool ShowA3
		{
			get => aek;
			set
			{
				if (aek == value) return;
				var old =  ShowA3;
				aek = value;
				var cu =  ShowA3;
				OnPropertyChanged(nameof(ShowA3), old, cu);
			}
		}


		public  bool ShowA4
		{
			get => ael;
			set
			{
				if (ael == value) return;
				var old =  ShowA4;
				ael = value;
				var cu =  ShowA4;
				OnPropertyChanged(nameof(ShowA4), old, cu);
			}
		}


		public  bool ImpDirectPrice2
		{
			get => aem;
			set
			{
				if (aem == value) return;
				var old =  ImpDirectPrice2;
				aem = value;
				var cu =  ImpDirectPrice2;
				OnPropertyChanged(nameof(ImpDirectPrice2), old, cu);
			}
		}


		public  bool OrdersPriceReadonly
		{
			get => aen;
			set
			{
				if (aen == value) return;
				var old =  OrdersPriceReadonly;
				aen = value;
				var cu =  OrdersPriceReadonly;
				OnPropertyChanged(nameof(OrdersPriceReadonly), old, cu);
			}
		}


		/// <summary>
		/// Any int is accepted, including zero and negative numbers.
		/// </summary>
		public  int PucheseConunt
		{
			get => aeo;
			set
			{
				if (aeo == value) return;
				var old =  PucheseConunt;
				aeo = value;
				var cu =  PucheseConunt;
				OnPropertyChanged(nameof(PucheseConunt), old, cu);
			}
		}


		public  bool PanDianJi_1
		{
			get => aep;
			set
			{
				if (aep == value) return;
				var old =  PanDianJi_1;
				aep = value;
				var cu =  PanDianJi_1;
				OnPropertyChanged(nameof(PanDianJi_1), old, cu);
			}
		}


		public  string PanDianJiModel
		{
			get => aeq;
			set
			{
				if (string.Equals(aeq, value, StringComparison.Ordinal)) return;
				var old =  PanDianJiModel;
				aeq = value;
				var cu =  PanDianJiModel;
				OnPropertyChanged(nameof(PanDianJiModel), old, cu);
			}
		}


		/// <summary>
		/// Strings used to talk to a device are compared ordinally. A difference only in case, or
		/// only in trailing whitespace, still counts as a change and notifies.
		/// </summary>
		public  string PDJ_AutoRecivedDataString
		{
			get => aer;
			set
			{
				if (string.Equals(aer, value, StringComparison.Ordinal)) return;
				var old =  PDJ_AutoRecivedDataString;
				aer = value;
				var cu =  PDJ_AutoRecivedDataString;
				OnPropertyChanged(nameof(PDJ_AutoRecivedDataString), old, cu);
			}
		}


		public  string PDJ_AutoSendDataString
		{
			get => aes;
			set
			{
				if (string.Equals(aes, value, StringComparison.Ordinal)) return;
				var old =  PDJ_AutoSendDataString;
				aes = value;
				var cu =  PDJ_AutoSendDataString;
				OnPropertyChanged(nameof(PDJ_AutoSendDataString), old, cu);
			}
		}


		public  bool PDJ_SlientMode
		{
			get => aet;
			set
			{
				if (aet == value) return;
				var old =  PDJ_SlientMode;
				aet = value;
				var cu =  PDJ_SlientMode;
				OnPropertyChanged(nameof(PDJ_SlientMode), old, cu);
			}
		}


		public  string PDJ_ComName
		{
			get => aeu;
			set
			{
				if (string.Equals(aeu, value, StringComparison.Ordinal)) return;
				var old =  PDJ_ComName;
				aeu = value;
				var cu =  PDJ_ComName;
				OnPropertyChanged(nameof(PDJ_ComName), old, cu);
			}
		}


		public  bool PDA_Mode2
		{
			get => aev;
			set
			{
				if (aev == value) return;
				var old =  PDA_Mode2;
				aev = value;
				var cu =  PDA_Mode2;
				OnPropertyChanged(nameof(PDA_Mode2), old, cu);
			}
		}


		public  bool Use3SerialFacturaID
		{
			get => aew;
			set
			{
				if (aew == value) return;
				var old =  Use3SerialFacturaID;
				aew = value;
				var cu =  Use3SerialFacturaID;
				OnPropertyChanged(nameof(Use3SerialFacturaID), old, cu);
			}
		}


		public  string F2_Txt
		{
			get => aex;
			set
			{
				if (string.Equals(aex, value, StringComparison.Ordinal)) return;
				var old =  F2_Txt;
				aex = value;
				var cu =  F2_Txt;
				OnPropertyChanged(nameof(F2_Txt), old, cu);
			}
		}


		public  string F3_Txt
		{
			get => aey;
			set
			{
				if (string.Equals(aey, value, StringComparison.Ordinal)) return;
				var old =  F3_Txt;
				aey = value;
				var cu =  F3_Txt;
				OnPropertyChanged(nameof(F3_Txt), old, cu);
			}
		}


		public  bool ComInicio
		{
			get => aez;
			set
			{
				if (aez == value) return;
				var old =  ComInicio;
				aez = value;
				var cu =  ComInicio;
				OnPropertyChanged(nameof(ComInicio), old, cu);
			}
		}


		public  bool OrdersPunto
		{
			get => afa;
			set
			{
				if (afa == value) return;
				var old =  OrdersPunto;
				afa = value;
				var cu =  OrdersPunto;
				OnPropertyChanged(nameof(OrdersPunto), old, cu);
			}
		}


		/// <summary>
		/// The rate is stored as given. No bounds are applied here, so zero or negative rates reach
		/// whatever code reads it.
		/// </summary>
		public  decimal OrderPuntoRate
		{
			get => afb;
			set
			{
				if (decimal.Equals(afb, value)) return;
				var old =  OrderPuntoRate;
				afb = value;
				var cu =  OrderPuntoRate;
				OnPropertyChanged(nameof(OrderPuntoRate), old, cu);
			}
		}


		public  bool CajeroNoShowStock
		{
			get => afc;
			set
			{
				if (afc == value) return;
				var old =  CajeroNoShowStock;
				afc = value;
				var cu =  CajeroNoShowStock;
				OnPropertyChanged(nameof(CajeroNoShowStock), old, cu);
			}
		}


		public  bool ListNoDelButton
		{
			get => afd;
			set
			{
				if (afd == value) return;
				var old =  ListNoDelButton;
				afd = value;
				var cu =  ListNoDelButton;
				OnPropertyChanged(nameof(ListNoDelButton), old, cu);
			}
		}


		public  bool PanDianJi_ExportePVP0
		{
			get => afe;
			set
			{
				if (afe == value) return;
				var old =  PanDianJi_ExportePVP0;
				afe = value;
				var cu =  PanDianJi_ExportePVP0;
				OnPropertyChanged(nameof(PanDianJi_ExportePVP0), old, cu);
			}
		}


		/// <summary>
		/// The length is stored as a decimal, so fractional values are accepted here. Code that
		/// uses it as a character count must convert it.
		/// </summary>
		public  decimal PandianjiPNAME_Leaght
		{
			get => aff;
			set
			{
				if (decimal.Equals(aff, value)) return;
				var old =  PandianjiPNAME_Leaght;
				aff = value;
				var cu =  PandianjiPNAME_Leaght;
				OnPropertyChanged(nameof(PandianjiPNAME_Leaght), old, cu);
			}
		}


		/// <summary>
		/// A step of zero is accepted by this setter. Anything that divides by or loops on this
		/// step must guard against it.
		/// </summary>
		public  decimal Ropa_Size_Step
		{
			get => afg;
			set
			{
				if (decimal.Equals(afg, value)) return;
				var old =  Ropa_Size_Step;
				afg = value;
				var cu =  Ropa_Size_Step;
				OnPropertyChanged(nameof(Ropa_Size_Step), old, cu);
			}
		}


		public  string Cus_Dto_1
		{
			get => afh;
			set
			{
				if (string.Equals(afh, value, StringComparison.Ordinal)) return;
				var old =  Cus_Dto_1;
				afh = value;
				var cu =  Cus_Dto_1;
				OnPropertyChanged(nameof(Cus_Dto_1), old, cu);
			}
		}


		public  bool OrderProductUseP4Dto
		{
			get => afi;
			set
			{
				if (afi == value) return;
				var old =  OrderProductUseP4Dto;
				afi = value;
				var cu =  OrderProductUseP4Dto;
				OnPropertyChanged(nameof(OrderProductUseP4Dto), old, cu);
			}
		}


		public  string ProductCanNotDto
		{
			get => afj;
			set
			{
				if (string.Equals(afj, value, StringComparison.Ordinal)) return;
				var old =  ProductCanNotDto;
				afj = value;
				var cu =  ProductCanNotDto;
				OnPropertyChanged(nameof(ProductCanNotDto), old, cu);
			}
		}


		public  bool OrdersFacturaCobocalleja
		{
			get => afk;
			set
			{
				if (afk == value) return;
				var old =  OrdersFacturaCobocalleja;
				afk = value;
				var cu =  OrdersFacturaCobocalleja;
				OnPropertyChanged(nameof(OrdersFacturaCobocalleja), old, cu);
			}
		}


		/// <summary>
		/// The same early-return rule applies: setting the current value again raises no
		/// notification.
		/// </summary>
		public  bool RemoteSlientMode
		{
			get => afl;
			set
			{
				if (afl == value) return;
				var old =  RemoteSlientMode;
				afl = value;
				var cu =  RemoteSlientMode;
				OnPropertyChanged(nameof(RemoteSlientMode), old, cu);
			}
		}


		/// <summary>
		/// Flags are set one at a time, and each set notifies on its own. A handler that reacts to
		/// this flag may run before related remote settings such as the port have been updated.
		/// </summary>
		public  bool RemoteSQL
		{
			get => afm;
			set
			{
				if (afm == value) return;
				var old =  RemoteSQL;
				afm = value;
				var cu =  RemoteSQL;
				OnPropertyChanged(nameof(RemoteSQL), old, cu);
			}
		}


		/// <summary>
		/// The port is kept as a decimal with no range check. A value such as 1433.5 or 70000 is
		/// stored and notified like any other.
		/// </summary>
		public  decimal RemotePort
		{
			get => afn;
			set
			{
				// As with the other decimals, 1433 and 1433.0 compare equal, so changing only the
				// scale raises no notification.
				if (decimal.Equals(afn, value)) return;
				var old =  RemotePort;
				afn = value;
				var cu =  RemotePort;
				OnPropertyChanged(nameof(RemotePort), old, cu);
			}
		}

    }
}
