using System;
using System.ComponentModel;

namespace DORVOLIO.Winforms;

public partial class SettingsBase : INotifyPropertyChanged
{
  /// <summary>
  /// Every setter in this class follows one pattern: return early when the value is unchanged, read
  /// the old value through the getter, assign the backing field, read the new value back through
  /// the getter, then call OnPropertyChanged with the property name and both values. Because of the
  /// early return, assigning the current value again raises no notification, so listeners only ever
  /// see real changes.
  /// </summary>
  public  bool exWebAutCode
  {
    get => aqn;
    set
    {
      SettingsBase settingsBase = this;
      // For bool properties == is a plain value test. Setting false on a fresh instance, whose
      // field already defaults to false, is therefore silent until the value first differs.
      if (aqn == value)
        return;
      // The old value is taken before the field is written. If the two lines were swapped,
      // oldValue and newValue would always be equal and the change report would carry no
      // information.
      object oldValue = settingsBase.exWebAutCode;
      aqn = value;
      // The new value is read back through the getter rather than copied from value, so the
      // notification carries exactly what a later read of the property returns.
      object newValue = settingsBase.exWebAutCode;
      // The name passed here must match the property name exactly. Listeners that dispatch on the
      // string will miss the change silently if a property is renamed without this literal.
      settingsBase.OnPropertyChanged("exWebAutCode", oldValue, newValue);
    }
  }

  /// <summary>
  /// For decimal properties == compares numeric value, not scale, so 10 and 10.0m count as equal.
  /// Changing 10.0m to 10.00m keeps the old stored value and raises no notification.
  /// </summary>
  public  decimal CartPrintFontSize
  {
    get => aqo;
    set
    {
      SettingsBase settingsBase = this;
      if (aqo == value)
        return;
      // Boxing a decimal into object copies the value, so oldValue keeps the number it had before
      // the assignment below.
      object oldValue = settingsBase.CartPrintFontSize;
      aqo = value;
      object newValue = settingsBase.CartPrintFontSize;
      settingsBase.OnPropertyChanged("CartPrintFontSize", oldValue, newValue);
    }
  }
  public  decimal StockNamePrintFontSize
  {
    get => aqp;
    set
    {
      SettingsBase settingsBase = this;
      if (aqp == value)
        return;
      object oldValue = settingsBase.StockNamePrintFontSize;
      aqp = value;
      object newValue = settingsBase.StockNamePrintFontSize;
      settingsBase.OnPropertyChanged("StockNamePrintFontSize", oldValue, newValue);
    }
  }

  /// <summary>
  /// String properties compare ordinally, so the check is case-sensitive and culture-insensitive.
  /// Changing "abc" to "ABC" counts as a change and is reported.
  /// </summary>
  public  string ProductBatchUpdateStr1
  {
    get => aqq;
    set
    {
      SettingsBase settingsBase = this;
      // string.Equals with two nulls returns true, so setting null over null raises nothing. Null
      // over "" or "" over null does count as a change, because the two are not equal here.
      if (string.Equals(aqq, value, StringComparison.Ordinal))
        return;
      // The cast to object is only a reference conversion for strings. The stored string is passed
      // on as it is.
      object oldValue = (object) settingsBase.ProductBatchUpdateStr1;
      aqq = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr1;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr1", oldValue, newValue);
    }
  }

  public  string ProductBatchUpdateStr2
  {
    get => aqr;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(aqr, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr2;
      aqr = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr2;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr2", oldValue, newValue);
    }
  }

  public  string ProductBatchUpdateStr3
  {
    get => aqs;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(aqs, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr3;
      aqs = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr3;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr3", oldValue, newValue);
    }
  }

  public  string ProductBatchUpdateStr4
  {
    get => aqt;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(aqt, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr4;
      aqt = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr4;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr4", oldValue, newValue);
    }
  }

  public  string ProductBatchUpdateStr5
  {
    get => aqu;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(aqu, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr5;
      aqu = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr5;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr5", oldValue, newValue);
    }
  }

  public  bool UseEDx
  {
    get => aqv;
    set
    {
      SettingsBase settingsBase = this;
      if (aqv == value)
        return;
      object oldValue = settingsBase.UseEDx;
      aqv = value;
      object newValue = settingsBase.UseEDx;
      settingsBase.OnPropertyChanged("UseEDx", oldValue, newValue);
    }
  }

  /// <summary>
  /// PrinterED is stored as given, with no trimming or validation. Values differing only by
  /// trailing spaces compare unequal and are both kept and reported.
  /// </summary>
  public  string PrinterED
  {
    get => aqw;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(aqw, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.PrinterED;
      aqw = value;
      object newValue = (object) settingsBase.PrinterED;
      settingsBase.OnPropertyChanged("PrinterED", oldValue, newValue);
    }
  }

  public  bool AutoStartPrintServer
  {
    get => aqx;
    set
    {
      SettingsBase settingsBase = this;
      if (aqx == value)
        return;
      object oldValue = settingsBase.AutoStartPrintServer;
      aqx = value;
      object newValue = settingsBase.AutoStartPrintServer;
      settingsBase.OnPropertyChanged("AutoStartPrintServer", oldValue, newValue);
    }
  }

  public  bool PucharseDirectAutoExt
  {
    get => aqy;
    set
    {
      SettingsBase settingsBase = this;
      if (aqy == value)
        return;
      object oldValue = settingsBase.PucharseDirectAutoExt;
      aqy = value;
      object newValue = settingsBase.PucharseDirectAutoExt;
      settingsBase.OnPropertyChanged("PucharseDirectAutoExt", oldValue, newValue);
    }
  }

  public  bool UseLocalPrinter
  {
    get => aqz;
    set
    {
      SettingsBase settingsBase = this;
      if (aqz == value)
        return;
      object oldValue = settingsBase.UseLocalPrinter;
      aqz = value;
      object newValue = settingsBase.UseLocalPrinter;
      settingsBase.OnPropertyChanged("UseLocalPrinter", oldValue, newValue);
    }
  }

  public  string TaxNumberAtt
  {
    get => ara;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(ara, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.TaxNumberAtt;
      ara = value;
      object newValue = (object) settingsBase.TaxNumberAtt;
      settingsBase.OnPropertyChanged("TaxNumberAtt", oldValue, newValue);
    }
  }

  /// <summary>
  /// Country is compared ordinally like the other strings, so "IT" and "it" are distinct values and
  /// switching between them raises a notification.
  /// </summary>
  public  string Country
  {
    get => arb;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(arb, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.Country;
      arb = value;
      object newValue = (object) settingsBase.Country;
      settingsBase.OnPropertyChanged("Country", oldValue, newValue);
    }
  }

  public  bool PrintStocknameCode128
  {
    get => arc;
    set
    {
      SettingsBase settingsBase = this;
      if (arc == value)
        return;
      object oldValue = settingsBase.PrintStocknameCode128;
      arc = value;
      object newValue = settingsBase.PrintStocknameCode128;
      settingsBase.OnPropertyChanged("PrintStocknameCode128", oldValue, newValue);
    }
  }

  /// <summary>
  /// No range check is applied. Zero and negative font sizes are stored and reported the same as
  /// any other value.
  /// </summary>
  public  decimal StocknameCode128FontSize
  {
    get => ard;
    set
    {
      SettingsBase settingsBase = this;
      if (ard == value)
        return;
      object oldValue = settingsBase.StocknameCode128FontSize;
      ard = value;
      object newValue = settingsBase.StocknameCode128FontSize;
      settingsBase.OnPropertyChanged("StocknameCode128FontSize", oldValue, newValue);
    }
  }

  public  bool BarcodeExpressCode128
  {
    get => are;
    set
    {
      SettingsBase settingsBase = this;
      if (are == value)
        return;
      object oldValue = settingsBase.BarcodeExpressCode128;
      are = value;
      object newValue = settingsBase.BarcodeExpressCode128;
      settingsBase.OnPropertyChanged("BarcodeExpressCode128", oldValue, newValue);
    }
  }

  public  string MyPEC
  {
    get => arf;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(arf, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.MyPEC;
      arf = value;
      object newValue = (object) settingsBase.MyPEC;
      settingsBase.OnPropertyChanged("MyPEC", oldValue, newValue);
    }
  }

  public  string MyIdCodice
  {
    get => arg;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(arg, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.MyIdCodice;
      arg = value;
      object newValue = (object) settingsBase.MyIdCodice;
      settingsBase.OnPropertyChanged("MyIdCodice", oldValue, newValue);
    }
  }

  public  string MyEmail
  {
    get => arh;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(arh, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.MyEmail;
      arh = value;
      object newValue = (object) settingsBase.MyEmail;
      settingsBase.OnPropertyChanged("MyEmail", oldValue, newValue);
    }
  }

  public  bool ProductPY
  {
    get => ari;
    set
    {
      SettingsBase settingsBase = this;
      if (ari == value)
        return;
      object oldValue = settingsBase.ProductPY;
      ari = value;
      object newValue = settingsBase.ProductPY;
      settingsBase.OnPropertyChanged("ProductPY", oldValue, newValue);
    }
  }

  public  bool Exp2Excel2007Plus
  {
    get => arj;
    set
    {
      SettingsBase settingsBase = this;
      if (arj == value)
        return;
      object oldValue = settingsBase.Exp2Excel2007Plus;
      arj = value;
      object newValue = settingsBase.Exp2Excel2007Plus;
      settingsBase.OnPropertyChanged("Exp2Excel2007Plus", oldValue, newValue);
    }
  }

  public  bool OrderForceSelectClient
  {
    get => ark;
    set
    {
      SettingsBase settingsBase = this;
      if (ark == value)
        return;
      object oldValue = settingsBase.OrderForceSelectClient;
      ark = value;
      object newValue = settingsBase.OrderForceSelectClient;
      settingsBase.OnPropertyChanged("OrderForceSelectClient", oldValue, newValue);
    }
  }

  public  bool Remind_Customer_VipExpDate
  {
    get => arl;
    set
    {
      SettingsBase settingsBase = this;
      if (arl == value)
        return;
      object oldValue = settingsBase.Remind_Customer_VipExpDate;
      arl = value;
      object newValue = settingsBase.Remind_Customer_VipExpDate;
      settingsBase.OnPropertyChanged("Remind_Customer_VipExpDate", oldValue, newValue);
    }
  }

  public  bool OrdersAutoPrintEDticket
  {
    get => arm;
    set
    {
      SettingsBase settingsBase = this;
      if (arm == value)
        return;
      object oldValue = settingsBase.OrdersAutoPrintEDticket;
      arm = value;
      object newValue = settingsBase.OrdersAutoPrintEDticket;
      settingsBase.OnPropertyChanged("OrdersAutoPrintEDticket", oldValue, newValue);
    }
  }

  public  bool OrdersEmpDtoForce
  {
    get => arn;
    set
    {
      SettingsBase settingsBase = this;
      if (arn == value)
        return;
      object oldValue = settingsBase.OrdersEmpDtoForce;
      arn = value;
      object newValue = settingsBase.OrdersEmpDtoForce;
      settingsBase.OnPropertyChanged("OrdersEmpDtoForce", oldValue, newValue);
    }
  }

  public  bool SearchProductName2
  {
    get => aro;
    set
    {
      SettingsBase settingsBase = this;
      if (aro == value)
        return;
      object oldValue = settingsBase.SearchProductName2;
      aro = value;
      object newValue = settingsBase.SearchProductName2;
      settingsBase.OnPropertyChanged("SearchProductName2", oldValue, newValue);
    }
  }

  public  bool OrderListEnableSelectDate
  {
    get => arp;
    set
    {
      SettingsBase settingsBase = this;
      if (arp == value)
        return;
      object oldValue = settingsBase.OrderListEnableSelectDate;
      arp = value;
      object newValue = settingsBase.OrderListEnableSelectDate;
      settingsBase.OnPropertyChanged("OrderListEnableSelectDate", oldValue, newValue);
    }
  }

  /// <summary>
  /// AmazonDir is a plain string with no path normalisation. "C:\\x" and "C:\\x\\" are treated as
  /// different values.
  /// </summary>
  public  string AmazonDir
  {
    get => arq;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(arq, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.AmazonDir;
      arq = value;
      object newValue = (object) settingsBase.AmazonDir;
      settingsBase.OnPropertyChanged("AmazonDir", oldValue, newValue);
    }
  }

  public  bool ProductShowColJian
  {
    get => arr;
    set
    {
      SettingsBase settingsBase = this;
      if (arr == value)
        return;
      object oldValue = settingsBase.ProductShowColJian;
      arr = value;
      object newValue = settingsBase.ProductShowColJian;
      settingsBase.OnPropertyChanged("ProductShowColJian", oldValue, newValue);
    }
  }

  public  bool OrderListShowBatchProc
  {
    get => ars;
    set
    {
      SettingsBase settingsBase = this;
      if (ars == value)
        return;
      object oldValue = settingsBase.OrderListShowBatchProc;
      ars = value;
      object newValue = settingsBase.OrderListShowBatchProc;
      settingsBase.OnPropertyChanged("OrderListShowBatchProc", oldValue, newValue);
    }
  }

  public  bool AmazonOrderIdUnique
  {
    get => art;
    set
    {
      SettingsBase settingsBase = this;
      if (art == value)
        return;
      object oldValue = settingsBase.AmazonOrderIdUnique;
      art = value;
      object newValue = settingsBase.AmazonOrderIdUnique;
      settingsBase.OnPropertyChanged("AmazonOrderIdUnique", oldValue, newValue);
    }
  }

  public  bool exParkingSystem
  {
    get => aru;
    set
    {
      SettingsBase settingsBase = this;
      if (aru == value)
        return;
      object oldValue = settingsBase.exParkingSystem;
      aru = value;
      object newValue = settingsBase.exParkingSystem;
      settingsBase.OnPropertyChanged("exParkingSystem", oldValue, newValue);
    }
  }

  public  bool remoteSyncProductsArrStock2LocalStock
  {
    get => arv;
    set
    {
      SettingsBase settingsBase = this;
      if (arv == value)
        return;
      object oldValue = settingsBase.remoteSyncProductsArrStock2LocalStock;
      arv = value;
      object newValue = settingsBase.remoteSyncProductsArrStock2LocalStock;
      settingsBase.OnPropertyChanged("remoteSyncProductsArrStock2LocalStock", oldValue, newValue);
    }
  }

  /// <summary>
  /// Although the value is presumably a count, it is stored as decimal, so fractional values such
  /// as 2.5 are accepted and reported unchanged.
  /// </summary>
  public  decimal exParkingMatticulaNumber
  {
    get => arw;
    set
    {
      SettingsBase settingsBase = this;
      if (arw == value)
        return;
      object oldValue = settingsBase.exParkingMatticulaNumber;
      arw = value;
      object newValue = settingsBase.exParkingMatticulaNumber;
      settingsBase.OnPropertyChanged("exParkingMatticulaNumber", oldValue, newValue);
    }
  }

  public  bool NeverShowDebug
  {
    get => arx;
    set
    {
      SettingsBase settingsBase = this;
      if (arx == value)
        return;
      object oldValue = settingsBase.NeverShowDebug;
      arx = value;
      object newValue = settingsBase.NeverShowDebug;
      settingsBase.OnPropertyChanged("NeverShowDebug", oldValue, newValue);
    }
  }

  public  bool AmazonOrderGBP2EUR
  {
    get => ary;
    set
    {
      SettingsBase settingsBase = this;
      if (ary == value)
        return;
      object oldValue = settingsBase.AmazonOrderGBP2EUR;
      ary = value;
      object newValue = settingsBase.AmazonOrderGBP2EUR;
      settingsBase.OnPropertyChanged("AmazonOrderGBP2EUR", oldValue, newValue);
    }
  }

  public  bool exOrderBatchSent
  {
    get => arz;
    set
    {
      SettingsBase settingsBase = this;
      if (arz == value)
        return;
      object oldValue = settingsBase.exOrderBatchSent;
      arz = value;
      object newValue = settingsBase.exOrderBatchSent;
      settingsBase.OnPropertyChanged("exOrderBatchSent", oldValue, newValue);
    }
  }

  public  bool MyTaxCalcForce2Dits
  {
    get => asa;
    set
    {
      SettingsBase settingsBase = this;
      if (asa == value)
        return;
      object oldValue = settingsBase.MyTaxCalcForce2Dits;
      asa = value;
      object newValue = settingsBase.MyTaxCalcForce2Dits;
      settingsBase.OnPropertyChanged("MyTaxCalcForce2Dits", oldValue, newValue);
    }
  }

  public  bool BarcodeExpressTypePro
  {
    get => asb;
    set
    {
      SettingsBase settingsBase = this;
      if (asb == value)
        return;
      object oldValue = settingsBase.BarcodeExpressTypePro;
      asb = value;
      object newValue = settingsBase.BarcodeExpressTypePro;
      settingsBase.OnPropertyChanged("BarcodeExpressTypePro", oldValue, newValue);
    }
  }

  public  bool tscUseFixedCodeName
  {
    get => asc;
    set
    {
      SettingsBase settingsBase = this;
      if (asc == value)
        return;
      object oldValue = settingsBase.tscUseFixedCodeName;
      asc = value;
      object newValue = settingsBase.tscUseFixedCodeName;
      settingsBase.OnPropertyChanged("tscUseFixedCodeName", oldValue, newValue);
    }
  }

  public  bool exMultiBarcodes
  {
    get => asd;
    set
    {
      SettingsBase settingsBase = this;
      if (asd == value)
        return;
      object oldValue = settingsBase.exMultiBarcodes;
      asd = value;
      object newValue = settingsBase.exMultiBarcodes;
      settingsBase.OnPropertyChanged("exMultiBarcodes", oldValue, newValue);
    }
  }

  public  bool OrdersDtoLevelA0
  {
    get => ase;
    set
    {
      SettingsBase settingsBase = this;
      if (ase == value)
        return;
      object oldValue = settingsBase.OrdersDtoLevelA0;
      ase = value;
      object newValue = settingsBase.OrdersDtoLevelA0;
      settingsBase.OnPropertyChanged("OrdersDtoLevelA0", oldValue, newValue);
    }
  }

  public  string cus01Dir
  {
    get => asf;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(asf, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.cus01Dir;
      asf = value;
      object newValue = (object) settingsBase.cus01Dir;
      settingsBase.OnPropertyChanged("cus01Dir", oldValue, newValue);
    }
  }

  public  bool Cus01OrderIdUnique
  {
    get => asg;
    set
    {
      SettingsBase settingsBase = this;
      if (asg == value)
        return;
      object oldValue = settingsBase.Cus01OrderIdUnique;
      asg = value;
      object newValue = settingsBase.Cus01OrderIdUnique;
      settingsBase.OnPropertyChanged("Cus01OrderIdUnique", oldValue, newValue);
    }
  }

  /// <summary>
  /// BarcodePagHeight and BarcodePagWidth are independent properties, each with its own
  /// notification. Changing both raises two separate events, and a listener handling the first sees
  /// the other dimension still at its old value.
  /// </summary>
  public  decimal BarcodePagHeight
  {
    get => ash;
    set
    {
      SettingsBase settingsBase = this;
      if (ash == value)
        return;
      object oldValue = settingsBase.BarcodePagHeight;
      ash = value;
      object newValue = settingsBase.BarcodePagHeight;
      settingsBase.OnPropertyChanged("BarcodePagHeight", oldValue, newValue);
    }
  }

  public  decimal BarcodePagWidth
  {
    get => asi;
    set
    {
      SettingsBase settingsBase = this;
      if (asi == value)
        return;
      object oldValue = settingsBase.BarcodePagWidth;
      asi = value;
      object newValue = settingsBase.BarcodePagWidth;
      settingsBase.OnPropertyChanged("BarcodePagWidth", oldValue, newValue);
    }
  }

  public  bool TickADEnable
  {
    get => asj;
    set
    {
      SettingsBase settingsBase = this;
      if (asj == value)
        return;
      object oldValue = settingsBase.TickADEnable;
      asj = value;
      object newValue = settingsBase.TickADEnable;
      settingsBase.OnPropertyChanged("TickADEnable", oldValue, newValue);
    }
  }

  public  string TaxNo2
  {
    get => ask;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(ask, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.TaxNo2;
      ask = value;
      object newValue = (object) settingsBase.TaxNo2;
      settingsBase.OnPropertyChanged("TaxNo2", oldValue, newValue);
    }
  }

  public  bool OrderDetailsAllFun
  {
    get => asl;
    set
    {
      SettingsBase settingsBase = this;
      if (asl == value)
        return;
      object oldValue = settingsBase.OrderDetailsAllFun;
      asl = value;
      object newValue = settingsBase.OrderDetailsAllFun;
      settingsBase.OnPropertyChanged("OrderDetailsAllFun", oldValue, newValue);
    }
  }

  public  bool ExpPDFSingleTask
  {
    get => asm;
    set
    {
      SettingsBase settingsBase = this;
      if (asm == value)
        return;
      object oldValue = settingsBase.ExpPDFSingleTask;
      asm = value;
      object newValue = settingsBase.ExpPDFSingleTask;
      settingsBase.OnPropertyChanged("ExpPDFSingleTask", oldValue, newValue);
    }
  }

  public  bool StockListFillBySuppliers
  {
    get => asn;
    set
    {
      SettingsBase settingsBase = this;
      if (asn == value)
        return;
      object oldValue = settingsBase.StockListFillBySuppliers;
      asn = value;
      object newValue = settingsBase.StockListFillBySuppliers;
      settingsBase.OnPropertyChanged("StockListFillBySuppliers", oldValue, newValue);
    }
  }

  public  bool ex105
  {
    get => aso;
    set
    {
      SettingsBase settingsBase = this;
      if (aso == value)
        return;
      object oldValue = settingsBase.ex105;
      aso = value;
      object newValue = settingsBase.ex105;
      settingsBase.OnPropertyChanged("ex105", oldValue, newValue);
    }
  }

  public  bool ivareport_idremark
  {
    get => asp;
    set
    {
      SettingsBase settingsBase = this;
      if (asp == value)
        return;
      object oldValue = settingsBase.ivareport_idremark;
      asp = value;
      object newValue = settingsBase.ivareport_idremark;
      settingsBase.OnPropertyChanged("ivareport_idremark", oldValue, newValue);
    }
  }

  public  string prnServerNo
  {
    get => asq;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(asq, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.prnServerNo;
      asq = value;
      object newValue = (object) settingsBase.prnServerNo;
      settingsBase.OnPropertyChanged("prnServerNo", oldValue, newValue);
    }
  }

  public  bool SaleReturns
  {
    get => asr;
    set
    {
      SettingsBase settingsBase = this;
      if (asr == value)
        return;
      object oldValue = settingsBase.SaleReturns;
      asr = value;
      object newValue = settingsBase.SaleReturns;
      settingsBase.OnPropertyChanged("SaleReturns", oldValue, newValue);
    }
  }

  public  bool OrderOrderByLast2UserCodes
  {
    get => ass;
    set
    {
      SettingsBase settingsBase = this;
      if (ass == value)
        return;
      object oldValue = settingsBase.OrderOrderByLast2UserCodes;
      ass = value;
      object newValue = settingsBase.OrderOrderByLast2UserCodes;
      settingsBase.OnPropertyChanged("OrderOrderByLast2UserCodes", oldValue, newValue);
    }
  }

  public  bool OrderOrderByLastUserCodes
  {
    get => ast;
    set
    {
      SettingsBase settingsBase = this;
      if (ast == value)
        return;
      object oldValue = settingsBase.OrderOrderByLastUserCodes;
      ast = value;
      object newValue = settingsBase.OrderOrderByLastUserCodes;
      settingsBase.OnPropertyChanged("OrderOrderByLastUserCodes", oldValue, newValue);
    }
  }

  public  bool bakupServerDDNS
  {
    get => asu;
    set
    {
      SettingsBase settingsBase = this;
      if (asu == value)
        return;
      object oldValue = settingsBase.bakupServerDDNS;
      asu = value;
      object newValue = settingsBase.bakupServerDDNS;
      settingsBase.OnPropertyChanged("bakupServerDDNS", oldValue, newValue);
    }
  }

  public  bool SyncForceFileInfo
  {
    get => asv;
    set
    {
      SettingsBase settingsBase = this;
      if (asv == value)
        return;
      object oldValue = settingsBase.SyncForceFileInfo;
      asv = value;
      object newValue = settingsBase.SyncForceFileInfo;
      settingsBase.OnPropertyChanged("SyncForceFileInfo", oldValue, newValue);
    }
  }

  public  bool prnTicketHeadNvLogo
  {
    get => asw;
    set
    {
      SettingsBase settingsBase = this;
      if (asw == value)
        return;
      object oldValue = settingsBase.prnTicketHeadNvLogo;
      asw = value;
      object newValue = settingsBase.prnTicketHeadNvLogo;
      settingsBase.OnPropertyChanged("prnTicketHeadNvLogo", oldValue, newValue);
    }
  }

  /// <summary>
  /// tscT0X, tscT0Y and tscT0H each notify separately. Moving a position by setting X then Y passes
  /// through an intermediate state, with the new X and the old Y, that listeners can observe.
  /// </summary>
  public  decimal tscT0X
  {
    get => asx;
    set
    {
      SettingsBase settingsBase = this;
      if (asx == value)
        return;
      object oldValue = settingsBase.tscT0X;
      asx = value;
      object newValue = settingsBase.tscT0X;
      settingsBase.OnPropertyChanged("tscT0X", oldValue, newValue);
    }
  }

  public  decimal tscT0Y
  {
    get => asy;
    set
    {
      SettingsBase settingsBase = this;
      if (asy == value)
        return;
      object oldValue = settingsBase.tscT0Y;
      asy = value;
      object newValue = settingsBase.tscT0Y;
      settingsBase.OnPropertyChanged("tscT0Y", oldValue, newValue);
    }
  }

  public  decimal tscT0H
  {
    get => asz;
    set
    {
      SettingsBase settingsBase = this;
      if (asz == value)
        return;
      object oldValue = settingsBase.tscT0H;
      asz = value;
      object newValue = settingsBase.tscT0H;
      settingsBase.OnPropertyChanged("tscT0H", oldValue, newValue);
    }
  }

  /// <summary>
  /// tscT0_Text follows the same ordinal null-aware comparison as the other string settings. An
  /// empty string replacing null is reported as a change.
  /// </summary>
  public  string tscT0_Text
  {
    get => ata;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(ata, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.tscT0_Text;
      ata = value;
      object newValue = (object)settingsBase.tscT0_Text;
      settingsBase.OnPropertyChanged("tscT0_Text", oldValue, newValue);
    }
  }

  /// <summary>
  /// IVA_SYS5 and IVA_SYS5_1 are kept and reported independently. Nothing here keeps them
  /// consistent with each other, and no bounds are enforced on either rate.
  /// </summary>
  public  decimal IVA_SYS5
  {
    get => atb;
    set
    {
      SettingsBase settingsBase = this;
      // The decimal equality ignores trailing zeros, so a rate entered as 22 and later as 22.00
      // keeps the first representation. That can affect how the value is formatted where it is
      // later displayed.
      if (atb == value)
        return;
      object oldValue = settingsBase.IVA_SYS5;
      atb = value;
      object newValue = settingsBase.IVA_SYS5;
      settingsBase.OnPropertyChanged("IVA_SYS5", oldValue, newValue);
    }
  }

  public  decimal IVA_SYS5_1
  {
    get => atc;
    set
    {
      SettingsBase settingsBase = this;
      if (atc == value)
        return;
      object oldValue = settingsBase.IVA_SYS5_1;
      atc = value;
      object newValue = settingsBase.IVA_SYS5_1;
      settingsBase.OnPropertyChanged("IVA_SYS5_1", oldValue, newValue);
    }
  }

  public  decimal BarcodeExpBlank3
  {
    get => atd;
    set
    {
      SettingsBase settingsBase = this;
      if (atd == value)
        return;
      object oldValue = settingsBase.BarcodeExpBlank3;
      atd = value;
      object newValue = settingsBase.BarcodeExpBlank3;
      settingsBase.OnPropertyChanged("BarcodeExpBlank3", oldValue, newValue);
    }
  }

  public  string StockPreviwType
  {
    get => ate;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(ate, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.StockPreviwType;
      ate = value;
      object newValue = (object) settingsBase.StockPreviwType;
      settingsBase.OnPropertyChanged("StockPreviwType", oldValue, newValue);
    }
  }

  /// <summary>
  /// As with the other decimal settings, BaiZhiAlert accepts any decimal, including zero and
  /// negatives, and only notifies when the numeric value actually differs.
  /// </summary>
  public  decimal BaiZhiAlert
  {
    get => atf;
    set
    {
      SettingsBase settingsBase = this;
      if (atf == value)
        return;
      object oldValue = settingsBase.BaiZhiAlert;
      atf = value;
      object newValue = settingsBase.BaiZhiAlert;
      settingsBase.OnPropertyChanged("BaiZhiAlert", oldValue, newValue);
    }
  }
}
