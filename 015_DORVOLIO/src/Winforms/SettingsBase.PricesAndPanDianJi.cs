/*
 * Holds one block of the partial SettingsBase settings as string, bool, int and decimal
 * properties, each backed by an underscore-prefixed field. Each setter runs the same steps. It
 * compares the incoming value with the backing field and returns early on a match. Otherwise it
 * reads the old value through the getter, stores the new value, reads it back, and hands the
 * property name with both values to OnPropertyChanged. Assigning a value that compares equal
 * therefore never reaches OnPropertyChanged. How equality is tested depends on the type: ordinal
 * for strings, == for bool and int, and decimal.Equals for decimals.
 */
using BootstrapBlazor.Components;
using System;
using System.ComponentModel;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase : INotifyPropertyChanged
    {

		public  string exchange_rate
		{
			// Returns the backing field unchanged. The setter relies on this, so reading the
			// property before and after the assignment yields exactly the former and the new field
			// values.
			get => _exchange_rate;
			set
			{
				// The ordinal comparison is case-sensitive and culture-insensitive, so changing
				// "usd" to "USD" counts as a change and notifies. Two nulls compare equal and
				// return here, while a null and a non-null value differ.
				if (string.Equals(_exchange_rate, value, StringComparison.Ordinal)) return;
				// Captured before the field is overwritten, so the notification can report what
				// the property held before this call.
				var old =  exchange_rate;
				// The field is written before OnPropertyChanged runs, so any handler that reads
				// exchange_rate during the callback already sees the new value.
				_exchange_rate = value;
				var cu =  exchange_rate;
				// nameof keeps this string in step with the property if it is renamed. Listeners
				// receive the old and current values here and do not have to cache them.
				OnPropertyChanged(nameof(exchange_rate), old, cu);
			}
		}


		public  bool Order_SaveErrAutoCopy
		{
			get => _Order_SaveErrAutoCopy;
			set
			{
				// For a bool only a true/false flip gets past this check. Toggling twice calls
				// OnPropertyChanged twice, and reassigning the same value calls it not at all.
				if (_Order_SaveErrAutoCopy == value) return;
				var old =  Order_SaveErrAutoCopy;
				_Order_SaveErrAutoCopy = value;
				var cu =  Order_SaveErrAutoCopy;
				OnPropertyChanged(nameof(Order_SaveErrAutoCopy), old, cu);
			}
		}


		public  bool Barcode0NoPrint
		{
			get => _Barcode0NoPrint;
			set
			{
				if (_Barcode0NoPrint == value) return;
				var old =  Barcode0NoPrint;
				_Barcode0NoPrint = value;
				// cu is read back through the getter rather than taken from value. Because the
				// getter returns the field, the two are identical here.
				var cu =  Barcode0NoPrint;
				OnPropertyChanged(nameof(Barcode0NoPrint), old, cu);
			}
		}


		public  string DBphDir
		{
			get => _DBphDir;
			set
			{
				// The path is stored exactly as given, with no trimming or normalising. "C:\a",
				// "C:\a\" and "c:\a" are three distinct values, and each one notifies.
				if (string.Equals(_DBphDir, value, StringComparison.Ordinal)) return;
				var old =  DBphDir;
				_DBphDir = value;
				var cu =  DBphDir;
				OnPropertyChanged(nameof(DBphDir), old, cu);
			}
		}


		public  string RopaCategory
		{
			get => _RopaCategory;
			set
			{
				// A value that differs only by trailing whitespace still fails the ordinal
				// comparison, so it counts as a change.
				if (string.Equals(_RopaCategory, value, StringComparison.Ordinal)) return;
				var old =  RopaCategory;
				_RopaCategory = value;
				var cu =  RopaCategory;
				OnPropertyChanged(nameof(RopaCategory), old, cu);
			}
		}


		public  bool StartWaitSqlArriveb
		{
			get => _StartWaitSqlArriveb;
			set
			{
				// The check runs before anything is written, so an unchanged assignment leaves
				// both the field and any listeners untouched.
				if (_StartWaitSqlArriveb == value) return;
				var old =  StartWaitSqlArriveb;
				_StartWaitSqlArriveb = value;
				var cu =  StartWaitSqlArriveb;
				OnPropertyChanged(nameof(StartWaitSqlArriveb), old, cu);
			}
		}


		public  bool DebugDispSQL
		{
			get => _DebugDispSQL;
			set
			{
				// Setting this flag to its current value is a no-op; only a real flip reaches
				// OnPropertyChanged below.
				if (_DebugDispSQL == value) return;
				var old =  DebugDispSQL;
				_DebugDispSQL = value;
				var cu =  DebugDispSQL;
				OnPropertyChanged(nameof(DebugDispSQL), old, cu);
			}
		}


		public  bool OrderNOPerStockF
		{
			get => _OrderNOPerStockF;
			set
			{
				if (_OrderNOPerStockF == value) return;
				var old =  OrderNOPerStockF;
				_OrderNOPerStockF = value;
				var cu =  OrderNOPerStockF;
				OnPropertyChanged(nameof(OrderNOPerStockF), old, cu);
			}
		}


		public  bool OrderSaveTime
		{
			get => _OrderSaveTime;
			set
			{
				if (_OrderSaveTime == value) return;
				var old =  OrderSaveTime;
				_OrderSaveTime = value;
				var cu =  OrderSaveTime;
				OnPropertyChanged(nameof(OrderSaveTime), old, cu);
			}
		}


		public  int ProductStatus
		{
			get => _ProductStatus;
			set
			{
				// Plain integer equality on the raw number. No range check is applied, so any int,
				// including negatives and int.MinValue, is stored and notified.
				if (_ProductStatus == value) return;
				var old =  ProductStatus;
				_ProductStatus = value;
				var cu =  ProductStatus;
				OnPropertyChanged(nameof(ProductStatus), old, cu);
			}
		}


		public  bool RunOnly
		{
			get => _RunOnly;
			set
			{
				// Same early-return rule as the other flags. With true stored, assigning true
				// again does nothing.
				if (_RunOnly == value) return;
				var old =  RunOnly;
				_RunOnly = value;
				var cu =  RunOnly;
				OnPropertyChanged(nameof(RunOnly), old, cu);
			}
		}


		public  decimal Price1
		{
			get => _Price1;
			set
			{
				// decimal.Equals compares numeric value and ignores scale. With 1.0m stored,
				// assigning 1.00m returns here, so the field keeps 1.0m and its one-digit scale.
				if (decimal.Equals(_Price1, value)) return;
				var old =  Price1;
				_Price1 = value;
				var cu =  Price1;
				OnPropertyChanged(nameof(Price1), old, cu);
			}
		}


		public  decimal Price2
		{
			get => _Price2;
			set
			{
				// No rounding and no sign check happen in this setter. A negative price, or one
				// with many decimal places, is stored exactly as passed.
				if (decimal.Equals(_Price2, value)) return;
				var old =  Price2;
				_Price2 = value;
				var cu =  Price2;
				OnPropertyChanged(nameof(Price2), old, cu);
			}
		}


		public  decimal PriceBuy
		{
			get => _PriceBuy;
			set
			{
				// PriceBuy is stored independently of Price1 and Price2, and nothing here keeps
				// the three values in any order relative to one another.
				if (decimal.Equals(_PriceBuy, value)) return;
				var old =  PriceBuy;
				_PriceBuy = value;
				var cu =  PriceBuy;
				OnPropertyChanged(nameof(PriceBuy), old, cu);
			}
		}


		public  bool orders_Pic_show
		{
			get => _orders_Pic_show;
			set
			{
				if (_orders_Pic_show == value) return;
				var old =  orders_Pic_show;
				_orders_Pic_show = value;
				var cu =  orders_Pic_show;
				OnPropertyChanged(nameof(orders_Pic_show), old, cu);
			}
		}


		public  bool Orders_SQLSave_Orders
		{
			get => _Orders_SQLSave_Orders;
			set
			{
				if (_Orders_SQLSave_Orders == value) return;
				var old =  Orders_SQLSave_Orders;
				_Orders_SQLSave_Orders = value;
				var cu =  Orders_SQLSave_Orders;
				OnPropertyChanged(nameof(Orders_SQLSave_Orders), old, cu);
			}
		}


		public  bool Orders_SQLSave_Order_Details
		{
			get => _Orders_SQLSave_Order_Details;
			set
			{
				if (_Orders_SQLSave_Order_Details == value) return;
				var old =  Orders_SQLSave_Order_Details;
				_Orders_SQLSave_Order_Details = value;
				var cu =  Orders_SQLSave_Order_Details;
				OnPropertyChanged(nameof(Orders_SQLSave_Order_Details), old, cu);
			}
		}


		public  decimal DSPLine
		{
			get => _DSPLine;
			set
			{
				// Any difference in value, however small, passes this check. Going from 2.5m to
				// 2.50001m stores the new value and notifies.
				if (decimal.Equals(_DSPLine, value)) return;
				var old =  DSPLine;
				_DSPLine = value;
				var cu =  DSPLine;
				OnPropertyChanged(nameof(DSPLine), old, cu);
			}
		}


		public  bool prnLPT
		{
			get => _prnLPT;
			set
			{
				if (_prnLPT == value) return;
				var old =  prnLPT;
				_prnLPT = value;
				var cu =  prnLPT;
				OnPropertyChanged(nameof(prnLPT), old, cu);
			}
		}


		public  decimal prn_LPTFont
		{
			get => _prn_LPTFont;
			set
			{
				// The decimal is stored as given with no bounds applied. A value of 0m is accepted
				// and notifies if the field held anything else.
				if (decimal.Equals(_prn_LPTFont, value)) return;
				var old =  prn_LPTFont;
				_prn_LPTFont = value;
				var cu =  prn_LPTFont;
				OnPropertyChanged(nameof(prn_LPTFont), old, cu);
			}
		}


		public  bool product_food
		{
			get => _product_food;
			set
			{
				if (_product_food == value) return;
				var old =  product_food;
				_product_food = value;
				var cu =  product_food;
				OnPropertyChanged(nameof(product_food), old, cu);
			}
		}


		public  string CusText
		{
			get => _CusText;
			set
			{
				// Free text compared ordinally. A multi-line string and the same text with
				// different line endings count as different values.
				if (string.Equals(_CusText, value, StringComparison.Ordinal)) return;
				var old =  CusText;
				_CusText = value;
				var cu =  CusText;
				OnPropertyChanged(nameof(CusText), old, cu);
			}
		}


		public  bool CashDCtrlByAdmin
		{
			get => _CashDCtrlByAdmin;
			set
			{
				if (_CashDCtrlByAdmin == value) return;
				var old =  CashDCtrlByAdmin;
				_CashDCtrlByAdmin = value;
				var cu =  CashDCtrlByAdmin;
				OnPropertyChanged(nameof(CashDCtrlByAdmin), old, cu);
			}
		}


		public  bool AutoAddUserCode
		{
			get => _AutoAddUserCode;
			set
			{
				// Reassigning false while false is stored returns here without calling
				// OnPropertyChanged.
				if (_AutoAddUserCode == value) return;
				var old =  AutoAddUserCode;
				_AutoAddUserCode = value;
				var cu =  AutoAddUserCode;
				OnPropertyChanged(nameof(AutoAddUserCode), old, cu);
			}
		}


		public  string POSNET_PORT
		{
			get => _POSNET_PORT;
			set
			{
				// The port is kept as text and never parsed in this setter. "3", "03" and " 3" are
				// all distinct values, so changing between them notifies.
				if (string.Equals(_POSNET_PORT, value, StringComparison.Ordinal)) return;
				var old =  POSNET_PORT;
				_POSNET_PORT = value;
				var cu =  POSNET_PORT;
				OnPropertyChanged(nameof(POSNET_PORT), old, cu);
			}
		}


		public  decimal DefaultPriceValue
		{
			get => _DefaultPriceValue;
			set
			{
				// Scale is ignored as in the other decimal setters. With 10m stored, assigning
				// 10.00m is treated as unchanged.
				if (decimal.Equals(_DefaultPriceValue, value)) return;
				var old =  DefaultPriceValue;
				_DefaultPriceValue = value;
				var cu =  DefaultPriceValue;
				OnPropertyChanged(nameof(DefaultPriceValue), old, cu);
			}
		}


		public  string Orders_Cus_AlbaranPath
		{
			get => _Orders_Cus_AlbaranPath;
			set
			{
				// The ordinal comparison is case-sensitive, so a path that changes only in letter
				// case still counts as a new value.
				if (string.Equals(_Orders_Cus_AlbaranPath, value, StringComparison.Ordinal)) return;
				var old =  Orders_Cus_AlbaranPath;
				_Orders_Cus_AlbaranPath = value;
				var cu =  Orders_Cus_AlbaranPath;
				OnPropertyChanged(nameof(Orders_Cus_AlbaranPath), old, cu);
			}
		}


		public  string Orders_Cus_FacturaPath
		{
			get => _Orders_Cus_FacturaPath;
			set
			{
				// This path is independent of Orders_Cus_AlbaranPath. Setting one never touches
				// the other's field or raises its notification.
				if (string.Equals(_Orders_Cus_FacturaPath, value, StringComparison.Ordinal)) return;
				var old =  Orders_Cus_FacturaPath;
				_Orders_Cus_FacturaPath = value;
				var cu =  Orders_Cus_FacturaPath;
				OnPropertyChanged(nameof(Orders_Cus_FacturaPath), old, cu);
			}
		}


		public  bool prnOrderTAX
		{
			get => _prnOrderTAX;
			set
			{
				if (_prnOrderTAX == value) return;
				var old =  prnOrderTAX;
				_prnOrderTAX = value;
				var cu =  prnOrderTAX;
				OnPropertyChanged(nameof(prnOrderTAX), old, cu);
			}
		}


		public  bool PrnTicketSplit
		{
			get => _PrnTicketSplit;
			set
			{
				// Has its own backing field, separate from PrnTicketSplit2. Changing this flag
				// leaves the other one as it was.
				if (_PrnTicketSplit == value) return;
				var old =  PrnTicketSplit;
				_PrnTicketSplit = value;
				var cu =  PrnTicketSplit;
				OnPropertyChanged(nameof(PrnTicketSplit), old, cu);
			}
		}


		public  bool PrnTicketSplit2
		{
			get => _PrnTicketSplit2;
			set
			{
				// Setting both split flags in turn produces one OnPropertyChanged call per flag
				// that actually changed: zero, one or two.
				if (_PrnTicketSplit2 == value) return;
				var old =  PrnTicketSplit2;
				_PrnTicketSplit2 = value;
				var cu =  PrnTicketSplit2;
				OnPropertyChanged(nameof(PrnTicketSplit2), old, cu);
			}
		}


		public  string DirectPrint_Port
		{
			get => _DirectPrint_Port;
			set
			{
				// Stored verbatim. A null assignment over a non-null value passes the check and
				// notifies with cu equal to null.
				if (string.Equals(_DirectPrint_Port, value, StringComparison.Ordinal)) return;
				var old =  DirectPrint_Port;
				_DirectPrint_Port = value;
				var cu =  DirectPrint_Port;
				OnPropertyChanged(nameof(DirectPrint_Port), old, cu);
			}
		}


		public  bool BarcodeRemark
		{
			get => _BarcodeRemark;
			set
			{
				if (_BarcodeRemark == value) return;
				var old =  BarcodeRemark;
				_BarcodeRemark = value;
				var cu =  BarcodeRemark;
				OnPropertyChanged(nameof(BarcodeRemark), old, cu);
			}
		}


		public  bool CajeroNoOption
		{
			get => _CajeroNoOption;
			set
			{
				if (_CajeroNoOption == value) return;
				var old =  CajeroNoOption;
				_CajeroNoOption = value;
				var cu =  CajeroNoOption;
				OnPropertyChanged(nameof(CajeroNoOption), old, cu);
			}
		}


		public  bool PuchaseInputPreBarcode
		{
			get => _PuchaseInputPreBarcode;
			set
			{
				if (_PuchaseInputPreBarcode == value) return;
				var old =  PuchaseInputPreBarcode;
				_PuchaseInputPreBarcode = value;
				var cu =  PuchaseInputPreBarcode;
				OnPropertyChanged(nameof(PuchaseInputPreBarcode), old, cu);
			}
		}


		public  bool OrdersOutPutPrebarcodeRemark
		{
			get => _OrdersOutPutPrebarcodeRemark;
			set
			{
				if (_OrdersOutPutPrebarcodeRemark == value) return;
				var old =  OrdersOutPutPrebarcodeRemark;
				_OrdersOutPutPrebarcodeRemark = value;
				var cu =  OrdersOutPutPrebarcodeRemark;
				OnPropertyChanged(nameof(OrdersOutPutPrebarcodeRemark), old, cu);
			}
		}


		public  string NewVV
		{
			get => _NewVV;
			set
			{
				// Ordinal equality means two strings with the same characters never notify,
				// whatever their source.
				if (string.Equals(_NewVV, value, StringComparison.Ordinal)) return;
				var old =  NewVV;
				_NewVV = value;
				var cu =  NewVV;
				OnPropertyChanged(nameof(NewVV), old, cu);
			}
		}


		public  bool NoShowOID
		{
			get => _NoShowOID;
			set
			{
				if (_NoShowOID == value) return;
				var old =  NoShowOID;
				_NoShowOID = value;
				var cu =  NoShowOID;
				OnPropertyChanged(nameof(NoShowOID), old, cu);
			}
		}


		public  decimal PreBarcodeAutoSelectTimeOut
		{
			get => _PreBarcodeAutoSelectTimeOut;
			set
			{
				// No lower bound is enforced. Zero or negative values are stored and notified like
				// any other decimal.
				if (decimal.Equals(_PreBarcodeAutoSelectTimeOut, value)) return;
				var old =  PreBarcodeAutoSelectTimeOut;
				_PreBarcodeAutoSelectTimeOut = value;
				var cu =  PreBarcodeAutoSelectTimeOut;
				OnPropertyChanged(nameof(PreBarcodeAutoSelectTimeOut), old, cu);
			}
		}


		public  bool PreBarcodeMuitCodesAutoSelect
		{
			get => _PreBarcodeMuitCodesAutoSelect;
			set
			{
				if (_PreBarcodeMuitCodesAutoSelect == value) return;
				var old =  PreBarcodeMuitCodesAutoSelect;
				_PreBarcodeMuitCodesAutoSelect = value;
				var cu =  PreBarcodeMuitCodesAutoSelect;
				OnPropertyChanged(nameof(PreBarcodeMuitCodesAutoSelect), old, cu);
			}
		}


		public  bool ShowA1
		{
			get => _ShowA1;
			set
			{
				// ShowA1 through ShowA4 each have their own field and their own notification.
				// Changing several of them raises one call per property that actually flipped.
				if (_ShowA1 == value) return;
				var old =  ShowA1;
				_ShowA1 = value;
				var cu =  ShowA1;
				OnPropertyChanged(nameof(ShowA1), old, cu);
			}
		}


		public  bool ShowA2
		{
			get => _ShowA2;
			set
			{
				if (_ShowA2 == value) return;
				var old =  ShowA2;
				_ShowA2 = value;
				var cu =  ShowA2;
				OnPropertyChanged(nameof(ShowA2), old, cu);
			}
		}


		public  bool ShowA3
		{
			get => _ShowA3;
			set
			{
				if (_ShowA3 == value) return;
				var old =  ShowA3;
				_ShowA3 = value;
				var cu =  ShowA3;
				OnPropertyChanged(nameof(ShowA3), old, cu);
			}
		}


		public  bool ShowA4
		{
			get => _ShowA4;
			set
			{
				if (_ShowA4 == value) return;
				var old =  ShowA4;
				_ShowA4 = value;
				var cu =  ShowA4;
				OnPropertyChanged(nameof(ShowA4), old, cu);
			}
		}


		public  bool ImpDirectPrice2
		{
			get => _ImpDirectPrice2;
			set
			{
				if (_ImpDirectPrice2 == value) return;
				var old =  ImpDirectPrice2;
				_ImpDirectPrice2 = value;
				var cu =  ImpDirectPrice2;
				OnPropertyChanged(nameof(ImpDirectPrice2), old, cu);
			}
		}


		public  bool OrdersPriceReadonly
		{
			get => _OrdersPriceReadonly;
			set
			{
				if (_OrdersPriceReadonly == value) return;
				var old =  OrdersPriceReadonly;
				_OrdersPriceReadonly = value;
				var cu =  OrdersPriceReadonly;
				OnPropertyChanged(nameof(OrdersPriceReadonly), old, cu);
			}
		}


		public  int PucheseConunt
		{
			get => _PucheseConunt;
			set
			{
				// Integer compare with no range limit. Going from 5 to 6 notifies with old 5 and
				// cu 6.
				if (_PucheseConunt == value) return;
				var old =  PucheseConunt;
				_PucheseConunt = value;
				var cu =  PucheseConunt;
				OnPropertyChanged(nameof(PucheseConunt), old, cu);
			}
		}


		public  bool PanDianJi_1
		{
			get => _PanDianJi_1;
			set
			{
				if (_PanDianJi_1 == value) return;
				var old =  PanDianJi_1;
				_PanDianJi_1 = value;
				var cu =  PanDianJi_1;
				OnPropertyChanged(nameof(PanDianJi_1), old, cu);
			}
		}


		public  string PanDianJiModel
		{
			get => _PanDianJiModel;
			set
			{
				// The model text is stored as given. Values differing only in case are distinct
				// under the ordinal comparison.
				if (string.Equals(_PanDianJiModel, value, StringComparison.Ordinal)) return;
				var old =  PanDianJiModel;
				_PanDianJiModel = value;
				var cu =  PanDianJiModel;
				OnPropertyChanged(nameof(PanDianJiModel), old, cu);
			}
		}


		public  string PDJ_AutoRecivedDataString
		{
			get => _PDJ_AutoRecivedDataString;
			set
			{
				// Stored verbatim, including any control or separator characters. A change in
				// those characters alone still fails the comparison and notifies.
				if (string.Equals(_PDJ_AutoRecivedDataString, value, StringComparison.Ordinal)) return;
				var old =  PDJ_AutoRecivedDataString;
				_PDJ_AutoRecivedDataString = value;
				var cu =  PDJ_AutoRecivedDataString;
				OnPropertyChanged(nameof(PDJ_AutoRecivedDataString), old, cu);
			}
		}


		public  string PDJ_AutoSendDataString
		{
			get => _PDJ_AutoSendDataString;
			set
			{
				// Kept separately from PDJ_AutoRecivedDataString. Setting one string does not
				// alter the other.
				if (string.Equals(_PDJ_AutoSendDataString, value, StringComparison.Ordinal)) return;
				var old =  PDJ_AutoSendDataString;
				_PDJ_AutoSendDataString = value;
				var cu =  PDJ_AutoSendDataString;
				OnPropertyChanged(nameof(PDJ_AutoSendDataString), old, cu);
			}
		}


		public  bool PDJ_SlientMode
		{
			get => _PDJ_SlientMode;
			set
			{
				if (_PDJ_SlientMode == value) return;
				var old =  PDJ_SlientMode;
				_PDJ_SlientMode = value;
				var cu =  PDJ_SlientMode;
				OnPropertyChanged(nameof(PDJ_SlientMode), old, cu);
			}
		}


		public  string PDJ_ComName
		{
			get => _PDJ_ComName;
			set
			{
				// The name is compared ordinally and not validated here. Any string, null
				// included, can be stored.
				if (string.Equals(_PDJ_ComName, value, StringComparison.Ordinal)) return;
				var old =  PDJ_ComName;
				_PDJ_ComName = value;
				var cu =  PDJ_ComName;
				OnPropertyChanged(nameof(PDJ_ComName), old, cu);
			}
		}


		public  bool PDA_Mode2
		{
			get => _PDA_Mode2;
			set
			{
				if (_PDA_Mode2 == value) return;
				var old =  PDA_Mode2;
				_PDA_Mode2 = value;
				var cu =  PDA_Mode2;
				OnPropertyChanged(nameof(PDA_Mode2), old, cu);
			}
		}


		public  bool Use3SerialFacturaID
		{
			get => _Use3SerialFacturaID;
			set
			{
				if (_Use3SerialFacturaID == value) return;
				var old =  Use3SerialFacturaID;
				_Use3SerialFacturaID = value;
				var cu =  Use3SerialFacturaID;
				OnPropertyChanged(nameof(Use3SerialFacturaID), old, cu);
			}
		}


		public  string F2_Txt
		{
			get => _F2_Txt;
			set
			{
				// F2_Txt and F3_Txt are independent strings, each compared ordinally and notified
				// on its own.
				if (string.Equals(_F2_Txt, value, StringComparison.Ordinal)) return;
				var old =  F2_Txt;
				_F2_Txt = value;
				var cu =  F2_Txt;
				OnPropertyChanged(nameof(F2_Txt), old, cu);
			}
		}


		public  string F3_Txt
		{
			get => _F3_Txt;
			set
			{
				if (string.Equals(_F3_Txt, value, StringComparison.Ordinal)) return;
				var old =  F3_Txt;
				_F3_Txt = value;
				var cu =  F3_Txt;
				OnPropertyChanged(nameof(F3_Txt), old, cu);
			}
		}


		public  bool ComInicio
		{
			get => _ComInicio;
			set
			{
				if (_ComInicio == value) return;
				var old =  ComInicio;
				_ComInicio = value;
				var cu =  ComInicio;
				OnPropertyChanged(nameof(ComInicio), old, cu);
			}
		}


		public  bool OrdersPunto
		{
			get => _OrdersPunto;
			set
			{
				if (_OrdersPunto == value) return;
				var old =  OrdersPunto;
				_OrdersPunto = value;
				var cu =  OrdersPunto;
				OnPropertyChanged(nameof(OrdersPunto), old, cu);
			}
		}


		public  decimal OrderPuntoRate
		{
			get => _OrderPuntoRate;
			set
			{
				// Any decimal is accepted, including 0m and values above 1m. The setter applies no
				// scaling or rounding.
				if (decimal.Equals(_OrderPuntoRate, value)) return;
				var old =  OrderPuntoRate;
				_OrderPuntoRate = value;
				var cu =  OrderPuntoRate;
				OnPropertyChanged(nameof(OrderPuntoRate), old, cu);
			}
		}


		public  bool CajeroNoShowStock
		{
			get => _CajeroNoShowStock;
			set
			{
				if (_CajeroNoShowStock == value) return;
				var old =  CajeroNoShowStock;
				_CajeroNoShowStock = value;
				var cu =  CajeroNoShowStock;
				OnPropertyChanged(nameof(CajeroNoShowStock), old, cu);
			}
		}


		public  bool ListNoDelButton
		{
			get => _ListNoDelButton;
			set
			{
				if (_ListNoDelButton == value) return;
				var old =  ListNoDelButton;
				_ListNoDelButton = value;
				var cu =  ListNoDelButton;
				OnPropertyChanged(nameof(ListNoDelButton), old, cu);
			}
		}


		public  bool PanDianJi_ExportePVP0
		{
			get => _PanDianJi_ExportePVP0;
			set
			{
				if (_PanDianJi_ExportePVP0 == value) return;
				var old =  PanDianJi_ExportePVP0;
				_PanDianJi_ExportePVP0 = value;
				var cu =  PanDianJi_ExportePVP0;
				OnPropertyChanged(nameof(PanDianJi_ExportePVP0), old, cu);
			}
		}


		public  decimal PandianjiPNAME_Leaght
		{
			get => _PandianjiPNAME_Leaght;
			set
			{
				// Held as a decimal with no rounding, so a fractional value such as 12.5m is
				// stored as is rather than truncated to a whole number.
				if (decimal.Equals(_PandianjiPNAME_Leaght, value)) return;
				var old =  PandianjiPNAME_Leaght;
				_PandianjiPNAME_Leaght = value;
				var cu =  PandianjiPNAME_Leaght;
				OnPropertyChanged(nameof(PandianjiPNAME_Leaght), old, cu);
			}
		}


		public  decimal Ropa_Size_Step
		{
			get => _Ropa_Size_Step;
			set
			{
				// A step of 0m or below is accepted, because the setter does not validate the
				// value.
				if (decimal.Equals(_Ropa_Size_Step, value)) return;
				var old =  Ropa_Size_Step;
				_Ropa_Size_Step = value;
				var cu =  Ropa_Size_Step;
				OnPropertyChanged(nameof(Ropa_Size_Step), old, cu);
			}
		}


		public  string Cus_Dto_1
		{
			get => _Cus_Dto_1;
			set
			{
				// The ordinal comparison treats "5" and "5.0" as different strings, so switching
				// between them notifies even if they read as the same number.
				if (string.Equals(_Cus_Dto_1, value, StringComparison.Ordinal)) return;
				var old =  Cus_Dto_1;
				_Cus_Dto_1 = value;
				var cu =  Cus_Dto_1;
				OnPropertyChanged(nameof(Cus_Dto_1), old, cu);
			}
		}


		public  bool OrderProductUseP4Dto
		{
			get => _OrderProductUseP4Dto;
			set
			{
				if (_OrderProductUseP4Dto == value) return;
				var old =  OrderProductUseP4Dto;
				_OrderProductUseP4Dto = value;
				var cu =  OrderProductUseP4Dto;
				OnPropertyChanged(nameof(OrderProductUseP4Dto), old, cu);
			}
		}


		public  string ProductCanNotDto
		{
			get => _ProductCanNotDto;
			set
			{
				// Text stored as given. Nothing in this setter splits or parses it.
				if (string.Equals(_ProductCanNotDto, value, StringComparison.Ordinal)) return;
				var old =  ProductCanNotDto;
				_ProductCanNotDto = value;
				var cu =  ProductCanNotDto;
				OnPropertyChanged(nameof(ProductCanNotDto), old, cu);
			}
		}


		public  bool OrdersFacturaCobocalleja
		{
			get => _OrdersFacturaCobocalleja;
			set
			{
				if (_OrdersFacturaCobocalleja == value) return;
				var old =  OrdersFacturaCobocalleja;
				_OrdersFacturaCobocalleja = value;
				var cu =  OrdersFacturaCobocalleja;
				OnPropertyChanged(nameof(OrdersFacturaCobocalleja), old, cu);
			}
		}


		public  bool RemoteSlientMode
		{
			get => _RemoteSlientMode;
			set
			{
				// Flipping this flag notifies with the boolean old and new values. A repeat
				// assignment of the same value returns early.
				if (_RemoteSlientMode == value) return;
				var old =  RemoteSlientMode;
				_RemoteSlientMode = value;
				var cu =  RemoteSlientMode;
				OnPropertyChanged(nameof(RemoteSlientMode), old, cu);
			}
		}


		public  bool RemoteSQL
		{
			get => _RemoteSQL;
			set
			{
				if (_RemoteSQL == value) return;
				var old =  RemoteSQL;
				_RemoteSQL = value;
				var cu =  RemoteSQL;
				OnPropertyChanged(nameof(RemoteSQL), old, cu);
			}
		}


		public  decimal RemotePort
		{
			get => _RemotePort;
			set
			{
				// Stored as a decimal with no range check. 8080m and 8080.0m compare equal, so the
				// second assignment returns here, and a value such as 70000m is accepted
				// unchanged.
				if (decimal.Equals(_RemotePort, value)) return;
				var old =  RemotePort;
				_RemotePort = value;
				var cu =  RemotePort;
				// As in every setter in this block, notification comes after the field update, so
				// handlers that read RemotePort see the new value.
				OnPropertyChanged(nameof(RemotePort), old, cu);
			}
		}

    }
}
