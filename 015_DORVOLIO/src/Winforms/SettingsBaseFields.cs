using System;
using System.Diagnostics;

namespace DORVOLIO.Winforms;

/// <summary>
/// Backing fields of the SettingsBase properties that the other slices read and write, and the
/// switch that keeps Save from writing.
/// </summary>
public partial class SettingsBase
{
    /// <summary>
    /// While true, Save writes nothing; GetSettings turns it off once a loaded instance is complete.
    /// </summary>
    [System.Text.Json.Serialization.JsonIgnore]
    [FreeSql.DataAnnotations.Column(IsIgnore = true)]
    public bool SkipSaveSettings { get; set; }

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _CompanyName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _CompanyName2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _CIF_text;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _TaxNo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Adress;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _City;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Region;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PostalCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Phone;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _foot_txt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _foot_txt2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _foot_txt3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _foot_txt_Vale;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Fax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _CashDrawer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrintTicketLang1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrnOneLineWords;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrintTicket;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _AutoLoginID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _AutoLoginPW;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Language;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrinterName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PRINT_PREVIEW;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrinterCookName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _NAME;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _REG;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _MainBG;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _URL;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _dbfilename;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ListBoxSerialPortNames;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _CashCom;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RadioButtonLoadAll;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CloseCustomerPay;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnChnTicket;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ConnectionString;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TicketChn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _SQLDB_name;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _SqlServer_Tpye;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _SQLServerName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _SQLuser_name;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _SQLpassword;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnA4;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrintTaxDetails;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _IamSuke;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoBak;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoOpenSaleWindow;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoLogin;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Quantity;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Discount;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _UnitPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BProductID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BQuantity;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BDiscount;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BUnitPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _AutobakNumber;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _AutobakDay;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _PageHeight;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _PageWidth;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _MarginTop;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _MarginLeft;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _MarginBottom;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _MarginRight;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockEdit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DtoOneTicket;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoFillCash;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _NumericUpDownEndTicket;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _DefaultTaxType;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _FacturaNoStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DoubleUnits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Use3Units;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockAlert;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DispPricePucharse;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remote_noloadproductlist;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Remote_User;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RType;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrinterBarCodeName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowSqlSelect;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _AlbaranP;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _FacturaP;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowPListWhen2SameBarcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _EAN13;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AfterAddProductTransToSale;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnPrductPuchasePrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnStockNoCalcMzero;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _EAN13First;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderUseBarCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _A4AlbarabPrintHead;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductListSmartFill;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CustomerSmartFill;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Vista;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnTicketUnicode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductListShowUni2Instock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductListShowUni3Instock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductListShowUni2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductListShowUni3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DefaultAlmacen;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderCheckStockInDefaultAlmacen;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Version;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnTicketUserCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _productPic2Monitor;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnOrderTop;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductUpdateLowPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _PPPPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PPP;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnHead1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnHead2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _INVOICE_PERCENT;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RopaName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderReportFillAll;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _ComboBoxSqlType;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PloadSpeed;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Debug_ReflashOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order_Out_Pedido;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DefaultUnit2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnNifAlways;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BG;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _MainSaveLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _MainHeight;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _MainWidth;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarCodeName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AskPrn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _li;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProNameSave;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderCheckStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Todo1002;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Todo1003;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _KeySentTab;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _MainShowShoutDown;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _LoginSQLTimer_Interval;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DoubleUnitsPur;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Use3UnitsPu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _AutoSaveOrderingInv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _UpDateBarcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order_Customer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersUsePrice2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersImp2Codes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _exchange_rate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order_SaveErrAutoCopy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Barcode0NoPrint;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DBphDir;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RopaCategory;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StartWaitSqlArriveb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DebugDispSQL;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderNOPerStockF;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderSaveTime;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _ProductStatus;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RunOnly;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _Price1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _Price2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _PriceBuy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orders_Pic_show;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Orders_SQLSave_Orders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Orders_SQLSave_Order_Details;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _DSPLine;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnLPT;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _prn_LPTFont;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _product_food;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _CusText;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CashDCtrlByAdmin;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoAddUserCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _POSNET_PORT;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _DefaultPriceValue;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Orders_Cus_AlbaranPath;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Orders_Cus_FacturaPath;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnOrderTAX;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnTicketSplit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnTicketSplit2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DirectPrint_Port;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeRemark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CajeroNoOption;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PuchaseInputPreBarcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersOutPutPrebarcodeRemark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _NewVV;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _NoShowOID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _PreBarcodeAutoSelectTimeOut;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PreBarcodeMuitCodesAutoSelect;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowA1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowA2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowA3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowA4;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ImpDirectPrice2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersPriceReadonly;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _PucheseConunt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PanDianJi_1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PanDianJiModel;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PDJ_AutoRecivedDataString;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PDJ_AutoSendDataString;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PDJ_SlientMode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PDJ_ComName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PDA_Mode2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Use3SerialFacturaID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _F2_Txt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _F3_Txt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ComInicio;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersPunto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _OrderPuntoRate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CajeroNoShowStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ListNoDelButton;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PanDianJi_ExportePVP0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _PandianjiPNAME_Leaght;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _Ropa_Size_Step;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Cus_Dto_1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderProductUseP4Dto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductCanNotDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersFacturaCobocalleja;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSlientMode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSQL;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _RemotePort;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _SMSserver;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SMSserverDDNS;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _MainDiamelBits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _MainSaleDiamelBits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockShowSuppliers;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PUNTOServer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PUNTOServerDDNS;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CustomerList_VIP;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemotePunto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PUNTOSqlLocal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnHead2WhenFac;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductNoInportImageUseSupplyID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductAutoClearExipDtoDate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductAddNoFill;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ReportAM;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RemoteShopNumber;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersEmployyeDayReport;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderF8NoShowEveryThing;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersTicketDetailsNoIncTax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _UseDoublePassword;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _newVisionREG;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _VIP_Dto_WZ;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PDA2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersDtoDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Imp3Units;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SQL_Import;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowEmplyye;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderOrderByLast2Codes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersSyncPriceChange;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _DefaultTax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrintedNoChgOrdersDetails;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS1_1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS2_1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS3_1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderCountNegativeIsBroken;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _TxtFilterRule;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Todo1004;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _puPriceFactory;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderImpClientDatesNoTransToRemark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuoFTP;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _SyncTimes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _F3_default_albaran;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _F3_VISA_default_albaran;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _sqlpw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _OldREG;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ValeUseOtherTicket;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnExpVISA;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _FillByProductName2Barcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _alwaysShowRightSide;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnlyReadQuantity;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnlyReadUnitPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnlyReadDiscount;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderInventoryisnotEnoughCopytoNewOrder;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PurchaseplanFromOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DSP_botelv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Sys_Default_TaxName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _LectorSerialPort;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _ASMPvp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _MainSaleTitcktTotalDiamelBits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderShowDtoPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orders_Pic_show_noprice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CheckBoxFacturaSerial;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _HideDiscount;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _puShowCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remoteNoRefreshDate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ScanFirter;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _iniName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remoteEnforceSyncCataSup;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RemoteServer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuopw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderReturnToPrepago;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DianHuoPublicShow;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DianHuoPublicShowFamily;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DianHuoPublicShowStatus;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _dhZIP;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _dhSyncPollInterval;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuoEmpID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuotextWebEmailAddress;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DianHuoFtpOrder;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderTopSaleCheckBoxNoCombo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrinterPiSerial;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderStopDoubleUnits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderStopUse3Units;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrinterForNetwork;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemindUseParking;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemindTicketUseReq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Sys_Default_ReqName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _LxxpFormat;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Sys_Default_BaseName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _ticket_qty_length;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PucharseDirectUpdateStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnlyReadQuantityExceptManager;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnlyReadUnitPriceExceptManager;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OnlyReadDiscountExceptManager;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ReportA4_withSuggestedRetailPrice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowLineNumberOrder;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowLineNumberPucharse;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _isDSdebug;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _SyncOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductList_Name2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductList_StorageLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductList_Tax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _SyncProducts;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orders_Pic_show_cut_long_name;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SQL_Rounding;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersDownloadPriceChange;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PucharseDianhuoOnlyQtqCorrctCheck;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DianHuoExpCSV;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuoExpCSVPath;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockListFillByStorageLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DianHuoOnlyDownloadOneSup;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuoOnlyDownloadOneSupName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TimerUpdateP2P1095;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ValeNoPrnSignaturestamp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _dhTempPathC;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _A4PathStorageLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SyncToLocal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TimerRefreshDiaohuodan;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SalesNegativeQty;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _loadSyncSimple;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ReportA4_withPayMode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DirectImportFormat;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DirectImportFormatCheck;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SalesNegativeAddStar;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _product_must_selectone;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ConnectionStringORG;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ConnectionStringORGddns;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ConnectionStringORGStr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncPictureMd5;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RopaPlusUseCodeName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CheckBoxFixYDiscount;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductsPicPathExp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _DianHuoFTP2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersDisableColorSplitWhenMoreThen40Lines;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockListFillByStorageLocationPhoto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _exWebAutCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _CartPrintFontSize;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _StockNamePrintFontSize;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductBatchUpdateStr1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductBatchUpdateStr2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductBatchUpdateStr3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductBatchUpdateStr4;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductBatchUpdateStr5;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _UseEDx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _PrinterED;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoStartPrintServer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PucharseDirectAutoExt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _UseLocalPrinter;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _TaxNumberAtt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Country;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrintStocknameCode128;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _StocknameCode128FontSize;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeExpressCode128;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _MyPEC;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _MyIdCodice;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _MyEmail;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductPY;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Exp2Excel2007Plus;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderForceSelectClient;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Remind_Customer_VipExpDate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersAutoPrintEDticket;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersEmpDtoForce;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SearchProductName2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListEnableSelectDate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _AmazonDir;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductShowColJian;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowBatchProc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AmazonOrderIdUnique;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _exParkingSystem;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remoteSyncProductsArrStock2LocalStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _exParkingMatticulaNumber;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _NeverShowDebug;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AmazonOrderGBP2EUR;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _exOrderBatchSent;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _MyTaxCalcForce2Dits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeExpressTypePro;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _tscUseFixedCodeName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _exMultiBarcodes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersDtoLevelA0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _cus01Dir;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Cus01OrderIdUnique;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodePagHeight;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodePagWidth;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TickADEnable;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _TaxNo2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderDetailsAllFun;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ExpPDFSingleTask;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockListFillBySuppliers;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ex105;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ivareport_idremark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _prnServerNo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SaleReturns;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderOrderByLast2UserCodes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderOrderByLastUserCodes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _bakupServerDDNS;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SyncForceFileInfo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnTicketHeadNvLogo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _tscT0X;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _tscT0Y;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _tscT0H;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _tscT0_Text;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS5;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _IVA_SYS5_1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodeExpBlank3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BaiZhiAlert;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShiPinBaoZhiQi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Net_Remote_Connecting1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Debug;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductExportPrice2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodePrice2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodePagTop;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodePagButtom;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodePagLeft;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _BarcodePagRight;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarCodePagCustomer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodePrintPrview;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductNameY1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SQLDDNS;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PshowPic;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TicketNew;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TicketCantDemil;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _FacturaIvaDetails;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersVarioProductNoUpdate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _V_Stock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderDispChange;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderUnRegPDel;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductSAdd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderPrnById;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _NewImportFuction;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductUpdateOnlyPriceNoSame;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductUpdateTimeOutDirect;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _ProductUpdateTimeOutDirectTime;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _printOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnTicketCountTotal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrnTicketFac;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductNoInportImage;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ProductsPicPath;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowPicFollowMouse;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _prnTicketFootDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _DiamelBits;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeRopaSupplier;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeRopaSupplier2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeEAN13;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _NumericUpDownSup;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _NumericUpDownUSE;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RopaSizeTrans;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RopaBusca;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ConsumerOnPurchaseToolStripMenuItem;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _Numeric_SyncRemote;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSQLStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ImpValeCid1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remoteStockFiter;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CloseWindowAfterOrder;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _URL_upload_to_web;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncSupplier;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CheckBoxTaxDetailsAlb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _FiterBarcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _printOrdersVale;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TaxTypeToAllType;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _EditOrdersNoModifySaler;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ImpAllNO;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orderSuper;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncNoPic;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteNOSyncPic;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderPuntoSaveToPre;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _OrderPuntoSaveToPreRate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ReportHideDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _LockTaxStyle;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ChnTicketDefaultFont;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _ChnTicketCusSpace;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _CookFontSize;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderPIC2010_Bulto2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderA4_NoSort;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderUseAllDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _OrderAllDtoPersent;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoCleanAlbaran;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _AutoCleanAlbaranDIA;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime _AutoCleanDate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PurchaseDirectPriceFormBuy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncCategories;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ReportA4_withLogo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _A4_format2011;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderPeditoCONiva;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SysLog_AutoRefresh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orders_Remark_show;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orders_print_perdito_show;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ImpVale_No01;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CusPay_TodayNoCalc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order2010PIC_showPrice2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ProductSelectedNoClose;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order2010PIC_showNaviBar;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderReportShowValeCanTotal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncPC;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _ProductExportFormat;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarCodeUseP1andP2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Sys_Default_Currency;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _Sys_Default_Currency2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _NewHWFingerPrinter;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _NewHWFingerPrinterMacAdress;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PayCusDefPayMode3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _EnableEditOrderLogoff;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _EnableEditDefaultCustomer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _EnableDefaultCustomerPayDelay;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CheckVer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _NOFACTURANAME;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PushNews;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersValeNoDevulveEfectivo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderUseSerialValeNO;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _D_historia_AllOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _AutoBakRemoteProducts;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderPuntoSaveToPreNoIncOthers;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderSpeed1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ShowPListWhen2SameBarcodeInDDNS;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderReturnToXX;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CusLogEnable;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CusLogModiDelOldLog;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderBigFont;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _log_showprosecc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _URL_upload_to_web_FtpHostName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _URL_upload_to_web_FtpUsername;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _URL_upload_to_web_FtpPassword;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSyncNoLoad;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _log_showprosecc_q;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _URL_upload_to_web_resize;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _URL_upload_to_web_resize_H;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _URL_upload_to_web_resize_W;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _URL_upload_to_web_ChsName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowPcName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _ProgressBarStep;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderReportSplitOthers;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _orders_PicCol_show;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderPuntoDecimal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remoteStockFiterByPID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _StartingTimeOut;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StartingTimeOutEnable;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _RemoteConnectTimeOut;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarcodeStock;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CusAlwaysDelEnable;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _BarCodeFileName;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _BarCode2012;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersDtoDto2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersShowPrice2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _StockInDefault_UseInteface1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _SavePtoP3;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DDNS_Active;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DefClientNoDto;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _remoteSaveDatas;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RemotePServer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _RemoteNoLoadUpdated;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _bakServer_InvoiceOnly;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _DoubleUnitsFixRule;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersRefBarcodeReadOnly;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderA4PrnFoot;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order2010PIC_noColPic;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowOrderID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowAlbID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowFacID;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListShowRemark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderListSaveLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _OrderListHeight;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _OrderListWidth;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order_SaveLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _Order_Height;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _Order_Width;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Purchase_SaveLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _Purchase_H;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _Purchase_W;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Product_SaveLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _Product_H;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _Product_W;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PurchaseList_SaveLocation;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _PurchaseList_H;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _PurchaseList_W;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _bakServer_CopyToOrderForm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _bakServer_Pucharse;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSQLStockAndPuchaseTotal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSQLNoCalcLocal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemoteSQLnoOrderByDate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemotePicShowCatalog1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ConnectionString_bak;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _BakupPath;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _XianSBFB;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersVarioNameFijo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _MainNoDateTime;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Remind_Orders_ChgProduct;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Remind_Bakup_dbsize_more_then_500mb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrdersFindIncPname;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order2010PIC_ColPriceShow;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _PrnHead;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _TicketPrintHead1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PrintTicketTaxDetails;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _ChnTicketSubTotalCusSpace;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderReturnToXX2;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _IsClientPC;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PuntoEnCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _RemindSyncDatetime;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _OrderValeUseDateLimit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderValeNoIncStarProducts;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _CusPriceTrack;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderExactCalcProfit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PurchaseUpdateSupplier;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _OrderOrderByLastCode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _PayModeCusPrePay;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool puntoRemoteUse;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal puntoDayUseLimit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ExpOrderBuBarcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal puntoDayUseProductLimit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool showPucharseTotalInOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order2010PIC_OrderByFamilyIdDesc;
}
