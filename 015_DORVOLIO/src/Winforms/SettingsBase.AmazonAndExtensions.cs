/*
 * Holds application settings as properties on the partial SettingsBase class, each kept in its own
 * private backing field and reporting changes through OnPropertyChanged. Every setter runs the
 * same steps: compare the incoming value with the field, return at once if they match, read the
 * old value through the getter, store the new value, read it back through the getter, then pass
 * the property name and both boxed values to OnPropertyChanged. Booleans and decimals are compared
 * with ==, and strings with ordinal, case-sensitive equality. No setter validates, trims or clamps
 * its input. The only state shared between the properties is the instance itself and the single
 * notification method they all call.
 */
using System;
using System.ComponentModel;

namespace DORVOLIO.Winforms;

public partial class SettingsBase : INotifyPropertyChanged
{
  /// <summary>
  /// Sets the pattern every property below repeats: assigning the value already held raises
  /// nothing, so writing the current setting back is a silent no-op.
  /// </summary>
  public  bool exWebAutCode
  {
    // The getter returns the backing field directly, with no default substitution or conversion.
    get => _exWebAutCode;
    set
    {
      SettingsBase settingsBase = this;
      // For a bool this passes only on a real flip, true to false or false to true; a second true
      // in a row returns here.
      if (_exWebAutCode == value)
        return;
      // The old value must be read before the assignment on the next line; with the two steps
      // swapped, oldValue and newValue would both hold the new value. The bool is boxed into an
      // object here.
      object oldValue = settingsBase.exWebAutCode;
      _exWebAutCode = value;
      // Reading back through the getter rather than reusing value means the notified new value is
      // exactly what the getter now returns.
      object newValue = settingsBase.exWebAutCode;
      // The string literal must match the property name character for character; a rename that
      // leaves this literal untouched would notify under the old name.
      settingsBase.OnPropertyChanged("exWebAutCode", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting with no range check: zero, negative and very large values are all stored and
  /// notified as given.
  /// </summary>
  public  decimal CartPrintFontSize
  {
    get => _CartPrintFontSize;
    set
    {
      SettingsBase settingsBase = this;
      // Decimal == compares numeric value and ignores scale, so assigning 12.00m over 12.0m
      // returns here, raises nothing, and leaves the stored value as 12.0m.
      if (_CartPrintFontSize == value)
        return;
      object oldValue = settingsBase.CartPrintFontSize;
      _CartPrintFontSize = value;
      object newValue = settingsBase.CartPrintFontSize;
      settingsBase.OnPropertyChanged("CartPrintFontSize", oldValue, newValue);
    }
  }
  /// <summary>
  /// Same decimal rule as CartPrintFontSize: only a numeric change, such as 9 to 10, gets past the
  /// equality check.
  /// </summary>
  public  decimal StockNamePrintFontSize
  {
    get => _StockNamePrintFontSize;
    set
    {
      SettingsBase settingsBase = this;
      if (_StockNamePrintFontSize == value)
        return;
      object oldValue = settingsBase.StockNamePrintFontSize;
      _StockNamePrintFontSize = value;
      object newValue = settingsBase.StockNamePrintFontSize;
      settingsBase.OnPropertyChanged("StockNamePrintFontSize", oldValue, newValue);
    }
  }

  /// <summary>
  /// First of five string settings with identical setters; each compares ordinally, so letter case
  /// and whitespace count as differences.
  /// </summary>
  public  string ProductBatchUpdateStr1
  {
    get => _ProductBatchUpdateStr1;
    set
    {
      SettingsBase settingsBase = this;
      // Ordinal equality: changing abc to ABC counts as a change and notifies. Two nulls are equal
      // and return here, while null and a zero-length string are treated as different.
      if (string.Equals(_ProductBatchUpdateStr1, value, StringComparison.Ordinal))
        return;
      // The (object) cast is a reference conversion for a string, so no copy of the text is made.
      object oldValue = (object) settingsBase.ProductBatchUpdateStr1;
      _ProductBatchUpdateStr1 = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr1;
      // Either value may be null here, since nothing in the setter rejects a null string.
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr1", oldValue, newValue);
    }
  }

  /// <summary>
  /// Same ordinal setter as ProductBatchUpdateStr1; a trailing space also counts, so going from a
  /// to a followed by a space notifies.
  /// </summary>
  public  string ProductBatchUpdateStr2
  {
    get => _ProductBatchUpdateStr2;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_ProductBatchUpdateStr2, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr2;
      _ProductBatchUpdateStr2 = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr2;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr2", oldValue, newValue);
    }
  }

  /// <summary>
  /// Independent of the other numbered strings: setting this one never touches or notifies any of
  /// them.
  /// </summary>
  public  string ProductBatchUpdateStr3
  {
    get => _ProductBatchUpdateStr3;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_ProductBatchUpdateStr3, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr3;
      _ProductBatchUpdateStr3 = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr3;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr3", oldValue, newValue);
    }
  }

  /// <summary>
  /// Each numbered string has its own field and literal, so a change here is reported only under
  /// ProductBatchUpdateStr4.
  /// </summary>
  public  string ProductBatchUpdateStr4
  {
    get => _ProductBatchUpdateStr4;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_ProductBatchUpdateStr4, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr4;
      _ProductBatchUpdateStr4 = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr4;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr4", oldValue, newValue);
    }
  }

  /// <summary>
  /// Last of the numbered strings; its notification name is the literal below, not built from the
  /// number.
  /// </summary>
  public  string ProductBatchUpdateStr5
  {
    get => _ProductBatchUpdateStr5;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_ProductBatchUpdateStr5, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.ProductBatchUpdateStr5;
      _ProductBatchUpdateStr5 = value;
      object newValue = (object) settingsBase.ProductBatchUpdateStr5;
      settingsBase.OnPropertyChanged("ProductBatchUpdateStr5", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the early return below is its only guard, so only an actual flip is reported.
  /// </summary>
  public  bool UseEDx
  {
    get => _UseEDx;
    set
    {
      SettingsBase settingsBase = this;
      if (_UseEDx == value)
        return;
      object oldValue = settingsBase.UseEDx;
      _UseEDx = value;
      object newValue = settingsBase.UseEDx;
      settingsBase.OnPropertyChanged("UseEDx", oldValue, newValue);
    }
  }

  /// <summary>
  /// String stored verbatim: no trimming or case folding happens before the ordinal comparison or
  /// the assignment.
  /// </summary>
  public  string PrinterED
  {
    get => _PrinterED;
    set
    {
      SettingsBase settingsBase = this;
      // A null assigned over a non-null value fails this check, so the field becomes null and the
      // change is reported.
      if (string.Equals(_PrinterED, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.PrinterED;
      _PrinterED = value;
      object newValue = (object) settingsBase.PrinterED;
      settingsBase.OnPropertyChanged("PrinterED", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; setting it raises the notification and nothing more, since the setter calls
  /// nothing beyond OnPropertyChanged.
  /// </summary>
  public  bool AutoStartPrintServer
  {
    get => _AutoStartPrintServer;
    set
    {
      SettingsBase settingsBase = this;
      if (_AutoStartPrintServer == value)
        return;
      object oldValue = settingsBase.AutoStartPrintServer;
      _AutoStartPrintServer = value;
      object newValue = settingsBase.AutoStartPrintServer;
      settingsBase.OnPropertyChanged("AutoStartPrintServer", oldValue, newValue);
    }
  }

  /// <summary>
  /// The notification literal repeats the property's own spelling exactly, so any listener matching
  /// on the name must use this same spelling.
  /// </summary>
  public  bool PucharseDirectAutoExt
  {
    get => _PucharseDirectAutoExt;
    set
    {
      SettingsBase settingsBase = this;
      if (_PucharseDirectAutoExt == value)
        return;
      object oldValue = settingsBase.PucharseDirectAutoExt;
      _PucharseDirectAutoExt = value;
      object newValue = settingsBase.PucharseDirectAutoExt;
      settingsBase.OnPropertyChanged("PucharseDirectAutoExt", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting with the shared compare, store and notify sequence; assigning false over the
  /// default false raises nothing.
  /// </summary>
  public  bool UseLocalPrinter
  {
    get => _UseLocalPrinter;
    set
    {
      SettingsBase settingsBase = this;
      if (_UseLocalPrinter == value)
        return;
      object oldValue = settingsBase.UseLocalPrinter;
      _UseLocalPrinter = value;
      object newValue = settingsBase.UseLocalPrinter;
      settingsBase.OnPropertyChanged("UseLocalPrinter", oldValue, newValue);
    }
  }

  /// <summary>
  /// Stores whatever text it is given; no format or length check is made on the value.
  /// </summary>
  public  string TaxNumberAtt
  {
    get => _TaxNumberAtt;
    set
    {
      SettingsBase settingsBase = this;
      // Being case-sensitive, this treats a value that differs from the stored one only in letter
      // case as new and notifies it.
      if (string.Equals(_TaxNumberAtt, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.TaxNumberAtt;
      _TaxNumberAtt = value;
      object newValue = (object) settingsBase.TaxNumberAtt;
      settingsBase.OnPropertyChanged("TaxNumberAtt", oldValue, newValue);
    }
  }

  /// <summary>
  /// String setting; assigning the same text again, even as a different string instance, returns
  /// early because the comparison is by content rather than reference.
  /// </summary>
  public  string Country
  {
    get => _Country;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_Country, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.Country;
      _Country = value;
      object newValue = (object) settingsBase.Country;
      settingsBase.OnPropertyChanged("Country", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting, stored and reported separately from StocknameCode128FontSize below; changing one
  /// never notifies under the other's name.
  /// </summary>
  public  bool PrintStocknameCode128
  {
    get => _PrintStocknameCode128;
    set
    {
      SettingsBase settingsBase = this;
      if (_PrintStocknameCode128 == value)
        return;
      object oldValue = settingsBase.PrintStocknameCode128;
      _PrintStocknameCode128 = value;
      object newValue = settingsBase.PrintStocknameCode128;
      settingsBase.OnPropertyChanged("PrintStocknameCode128", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting; a value such as 8.5 is kept as given, with no rounding to a whole number.
  /// </summary>
  public  decimal StocknameCode128FontSize
  {
    get => _StocknameCode128FontSize;
    set
    {
      SettingsBase settingsBase = this;
      if (_StocknameCode128FontSize == value)
        return;
      object oldValue = settingsBase.StocknameCode128FontSize;
      _StocknameCode128FontSize = value;
      object newValue = settingsBase.StocknameCode128FontSize;
      settingsBase.OnPropertyChanged("StocknameCode128FontSize", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting with the shared sequence: compare with ==, return if equal, then store and
  /// notify.
  /// </summary>
  public  bool BarcodeExpressCode128
  {
    get => _BarcodeExpressCode128;
    set
    {
      SettingsBase settingsBase = this;
      if (_BarcodeExpressCode128 == value)
        return;
      object oldValue = settingsBase.BarcodeExpressCode128;
      _BarcodeExpressCode128 = value;
      object newValue = settingsBase.BarcodeExpressCode128;
      settingsBase.OnPropertyChanged("BarcodeExpressCode128", oldValue, newValue);
    }
  }

  /// <summary>
  /// Ordinal string setting; an empty assignment over stored text counts as a change and is
  /// reported.
  /// </summary>
  public  string MyPEC
  {
    get => _MyPEC;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_MyPEC, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.MyPEC;
      _MyPEC = value;
      object newValue = (object) settingsBase.MyPEC;
      settingsBase.OnPropertyChanged("MyPEC", oldValue, newValue);
    }
  }

  /// <summary>
  /// String setting; whitespace is significant, so a value with a leading space notifies even when
  /// the rest matches.
  /// </summary>
  public  string MyIdCodice
  {
    get => _MyIdCodice;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_MyIdCodice, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.MyIdCodice;
      _MyIdCodice = value;
      object newValue = (object) settingsBase.MyIdCodice;
      settingsBase.OnPropertyChanged("MyIdCodice", oldValue, newValue);
    }
  }

  /// <summary>
  /// No format check is made before storing; any string, including null, is accepted.
  /// </summary>
  public  string MyEmail
  {
    get => _MyEmail;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_MyEmail, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.MyEmail;
      _MyEmail = value;
      object newValue = (object) settingsBase.MyEmail;
      settingsBase.OnPropertyChanged("MyEmail", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; only a real transition reaches OnPropertyChanged.
  /// </summary>
  public  bool ProductPY
  {
    get => _ProductPY;
    set
    {
      SettingsBase settingsBase = this;
      if (_ProductPY == value)
        return;
      object oldValue = settingsBase.ProductPY;
      _ProductPY = value;
      object newValue = settingsBase.ProductPY;
      settingsBase.OnPropertyChanged("ProductPY", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; old and new values reach OnPropertyChanged boxed as objects, so a listener has
  /// to unbox them back to bool.
  /// </summary>
  public  bool Exp2Excel2007Plus
  {
    get => _Exp2Excel2007Plus;
    set
    {
      SettingsBase settingsBase = this;
      if (_Exp2Excel2007Plus == value)
        return;
      object oldValue = settingsBase.Exp2Excel2007Plus;
      _Exp2Excel2007Plus = value;
      object newValue = settingsBase.Exp2Excel2007Plus;
      settingsBase.OnPropertyChanged("Exp2Excel2007Plus", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting with the same early-return guard; a repeated true is silent.
  /// </summary>
  public  bool OrderForceSelectClient
  {
    get => _OrderForceSelectClient;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrderForceSelectClient == value)
        return;
      object oldValue = settingsBase.OrderForceSelectClient;
      _OrderForceSelectClient = value;
      object newValue = settingsBase.OrderForceSelectClient;
      settingsBase.OnPropertyChanged("OrderForceSelectClient", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; oldValue is always the logical negation of newValue whenever the notification
  /// fires, because equal values return early.
  /// </summary>
  public  bool Remind_Customer_VipExpDate
  {
    get => _Remind_Customer_VipExpDate;
    set
    {
      SettingsBase settingsBase = this;
      if (_Remind_Customer_VipExpDate == value)
        return;
      object oldValue = settingsBase.Remind_Customer_VipExpDate;
      _Remind_Customer_VipExpDate = value;
      object newValue = settingsBase.Remind_Customer_VipExpDate;
      settingsBase.OnPropertyChanged("Remind_Customer_VipExpDate", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool OrdersAutoPrintEDticket
  {
    get => _OrdersAutoPrintEDticket;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrdersAutoPrintEDticket == value)
        return;
      object oldValue = settingsBase.OrdersAutoPrintEDticket;
      _OrdersAutoPrintEDticket = value;
      object newValue = settingsBase.OrdersAutoPrintEDticket;
      settingsBase.OnPropertyChanged("OrdersAutoPrintEDticket", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the property name in the literal is also the key under which the change is
  /// reported.
  /// </summary>
  public  bool OrdersEmpDtoForce
  {
    get => _OrdersEmpDtoForce;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrdersEmpDtoForce == value)
        return;
      object oldValue = settingsBase.OrdersEmpDtoForce;
      _OrdersEmpDtoForce = value;
      object newValue = settingsBase.OrdersEmpDtoForce;
      settingsBase.OnPropertyChanged("OrdersEmpDtoForce", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting, compared with == on the backing field before any change.
  /// </summary>
  public  bool SearchProductName2
  {
    get => _SearchProductName2;
    set
    {
      SettingsBase settingsBase = this;
      if (_SearchProductName2 == value)
        return;
      object oldValue = settingsBase.SearchProductName2;
      _SearchProductName2 = value;
      object newValue = settingsBase.SearchProductName2;
      settingsBase.OnPropertyChanged("SearchProductName2", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; assigning the same value it already holds is silent.
  /// </summary>
  public  bool OrderListEnableSelectDate
  {
    get => _OrderListEnableSelectDate;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrderListEnableSelectDate == value)
        return;
      object oldValue = settingsBase.OrderListEnableSelectDate;
      _OrderListEnableSelectDate = value;
      object newValue = settingsBase.OrderListEnableSelectDate;
      settingsBase.OnPropertyChanged("OrderListEnableSelectDate", oldValue, newValue);
    }
  }

  /// <summary>
  /// Stored as given: the setter does not check that the text names an existing directory or
  /// normalise separators.
  /// </summary>
  public  string AmazonDir
  {
    get => _AmazonDir;
    set
    {
      SettingsBase settingsBase = this;
      // Ordinal comparison treats paths differing only in letter case as different, so C:\a and
      // c:\a would notify as a change.
      if (string.Equals(_AmazonDir, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.AmazonDir;
      _AmazonDir = value;
      object newValue = (object) settingsBase.AmazonDir;
      settingsBase.OnPropertyChanged("AmazonDir", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool ProductShowColJian
  {
    get => _ProductShowColJian;
    set
    {
      SettingsBase settingsBase = this;
      if (_ProductShowColJian == value)
        return;
      object oldValue = settingsBase.ProductShowColJian;
      _ProductShowColJian = value;
      object newValue = settingsBase.ProductShowColJian;
      settingsBase.OnPropertyChanged("ProductShowColJian", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the only effect of a change is the field write and one OnPropertyChanged call.
  /// </summary>
  public  bool OrderListShowBatchProc
  {
    get => _OrderListShowBatchProc;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrderListShowBatchProc == value)
        return;
      object oldValue = settingsBase.OrderListShowBatchProc;
      _OrderListShowBatchProc = value;
      object newValue = settingsBase.OrderListShowBatchProc;
      settingsBase.OnPropertyChanged("OrderListShowBatchProc", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; no other property is read or updated when it changes.
  /// </summary>
  public  bool AmazonOrderIdUnique
  {
    get => _AmazonOrderIdUnique;
    set
    {
      SettingsBase settingsBase = this;
      if (_AmazonOrderIdUnique == value)
        return;
      object oldValue = settingsBase.AmazonOrderIdUnique;
      _AmazonOrderIdUnique = value;
      object newValue = settingsBase.AmazonOrderIdUnique;
      settingsBase.OnPropertyChanged("AmazonOrderIdUnique", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting, separate from the decimal exParkingMatticulaNumber below; each reports only
  /// under its own name.
  /// </summary>
  public  bool exParkingSystem
  {
    get => _exParkingSystem;
    set
    {
      SettingsBase settingsBase = this;
      if (_exParkingSystem == value)
        return;
      object oldValue = settingsBase.exParkingSystem;
      _exParkingSystem = value;
      object newValue = settingsBase.exParkingSystem;
      settingsBase.OnPropertyChanged("exParkingSystem", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the long literal below must stay identical to the property name.
  /// </summary>
  public  bool remoteSyncProductsArrStock2LocalStock
  {
    get => _remoteSyncProductsArrStock2LocalStock;
    set
    {
      SettingsBase settingsBase = this;
      if (_remoteSyncProductsArrStock2LocalStock == value)
        return;
      object oldValue = settingsBase.remoteSyncProductsArrStock2LocalStock;
      _remoteSyncProductsArrStock2LocalStock = value;
      object newValue = settingsBase.remoteSyncProductsArrStock2LocalStock;
      settingsBase.OnPropertyChanged("remoteSyncProductsArrStock2LocalStock", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting; any value, including fractional or negative ones, is stored, so 3.5 is kept
  /// as 3.5.
  /// </summary>
  public  decimal exParkingMatticulaNumber
  {
    get => _exParkingMatticulaNumber;
    set
    {
      SettingsBase settingsBase = this;
      // As with the other decimals, 5 and 5.0 compare equal here, so that assignment raises
      // nothing.
      if (_exParkingMatticulaNumber == value)
        return;
      object oldValue = settingsBase.exParkingMatticulaNumber;
      _exParkingMatticulaNumber = value;
      object newValue = settingsBase.exParkingMatticulaNumber;
      settingsBase.OnPropertyChanged("exParkingMatticulaNumber", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool NeverShowDebug
  {
    get => _NeverShowDebug;
    set
    {
      SettingsBase settingsBase = this;
      if (_NeverShowDebug == value)
        return;
      object oldValue = settingsBase.NeverShowDebug;
      _NeverShowDebug = value;
      object newValue = settingsBase.NeverShowDebug;
      settingsBase.OnPropertyChanged("NeverShowDebug", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; a change is stored and reported, and no conversion of any amount happens in this
  /// setter.
  /// </summary>
  public  bool AmazonOrderGBP2EUR
  {
    get => _AmazonOrderGBP2EUR;
    set
    {
      SettingsBase settingsBase = this;
      if (_AmazonOrderGBP2EUR == value)
        return;
      object oldValue = settingsBase.AmazonOrderGBP2EUR;
      _AmazonOrderGBP2EUR = value;
      object newValue = settingsBase.AmazonOrderGBP2EUR;
      settingsBase.OnPropertyChanged("AmazonOrderGBP2EUR", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared compare, store and notify steps.
  /// </summary>
  public  bool exOrderBatchSent
  {
    get => _exOrderBatchSent;
    set
    {
      SettingsBase settingsBase = this;
      if (_exOrderBatchSent == value)
        return;
      object oldValue = settingsBase.exOrderBatchSent;
      _exOrderBatchSent = value;
      object newValue = settingsBase.exOrderBatchSent;
      settingsBase.OnPropertyChanged("exOrderBatchSent", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the setter itself does no rounding or tax arithmetic, it only stores and reports
  /// the flag.
  /// </summary>
  public  bool MyTaxCalcForce2Dits
  {
    get => _MyTaxCalcForce2Dits;
    set
    {
      SettingsBase settingsBase = this;
      if (_MyTaxCalcForce2Dits == value)
        return;
      object oldValue = settingsBase.MyTaxCalcForce2Dits;
      _MyTaxCalcForce2Dits = value;
      object newValue = settingsBase.MyTaxCalcForce2Dits;
      settingsBase.OnPropertyChanged("MyTaxCalcForce2Dits", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting with the shared early-return guard.
  /// </summary>
  public  bool BarcodeExpressTypePro
  {
    get => _BarcodeExpressTypePro;
    set
    {
      SettingsBase settingsBase = this;
      if (_BarcodeExpressTypePro == value)
        return;
      object oldValue = settingsBase.BarcodeExpressTypePro;
      _BarcodeExpressTypePro = value;
      object newValue = settingsBase.BarcodeExpressTypePro;
      settingsBase.OnPropertyChanged("BarcodeExpressTypePro", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the old value is read before the field is written.
  /// </summary>
  public  bool tscUseFixedCodeName
  {
    get => _tscUseFixedCodeName;
    set
    {
      SettingsBase settingsBase = this;
      if (_tscUseFixedCodeName == value)
        return;
      object oldValue = settingsBase.tscUseFixedCodeName;
      _tscUseFixedCodeName = value;
      object newValue = settingsBase.tscUseFixedCodeName;
      settingsBase.OnPropertyChanged("tscUseFixedCodeName", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool exMultiBarcodes
  {
    get => _exMultiBarcodes;
    set
    {
      SettingsBase settingsBase = this;
      if (_exMultiBarcodes == value)
        return;
      object oldValue = settingsBase.exMultiBarcodes;
      _exMultiBarcodes = value;
      object newValue = settingsBase.exMultiBarcodes;
      settingsBase.OnPropertyChanged("exMultiBarcodes", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; a changed value produces exactly one OnPropertyChanged call.
  /// </summary>
  public  bool OrdersDtoLevelA0
  {
    get => _OrdersDtoLevelA0;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrdersDtoLevelA0 == value)
        return;
      object oldValue = settingsBase.OrdersDtoLevelA0;
      _OrdersDtoLevelA0 = value;
      object newValue = settingsBase.OrdersDtoLevelA0;
      settingsBase.OnPropertyChanged("OrdersDtoLevelA0", oldValue, newValue);
    }
  }

  /// <summary>
  /// Stored as given: the setter does not check that the text names an existing directory.
  /// </summary>
  public  string cus01Dir
  {
    get => _cus01Dir;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_cus01Dir, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.cus01Dir;
      _cus01Dir = value;
      object newValue = (object) settingsBase.cus01Dir;
      settingsBase.OnPropertyChanged("cus01Dir", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting, separate from AmazonOrderIdUnique; each has its own field and notification name.
  /// </summary>
  public  bool Cus01OrderIdUnique
  {
    get => _Cus01OrderIdUnique;
    set
    {
      SettingsBase settingsBase = this;
      if (_Cus01OrderIdUnique == value)
        return;
      object oldValue = settingsBase.Cus01OrderIdUnique;
      _Cus01OrderIdUnique = value;
      object newValue = settingsBase.Cus01OrderIdUnique;
      settingsBase.OnPropertyChanged("Cus01OrderIdUnique", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting with no lower bound; zero or a negative height is stored and reported.
  /// </summary>
  public  decimal BarcodePagHeight
  {
    get => _BarcodePagHeight;
    set
    {
      SettingsBase settingsBase = this;
      if (_BarcodePagHeight == value)
        return;
      object oldValue = settingsBase.BarcodePagHeight;
      _BarcodePagHeight = value;
      object newValue = settingsBase.BarcodePagHeight;
      settingsBase.OnPropertyChanged("BarcodePagHeight", oldValue, newValue);
    }
  }

  /// <summary>
  /// Width and height are set independently; changing both raises two notifications, in the order
  /// they are assigned.
  /// </summary>
  public  decimal BarcodePagWidth
  {
    get => _BarcodePagWidth;
    set
    {
      SettingsBase settingsBase = this;
      if (_BarcodePagWidth == value)
        return;
      object oldValue = settingsBase.BarcodePagWidth;
      _BarcodePagWidth = value;
      object newValue = settingsBase.BarcodePagWidth;
      settingsBase.OnPropertyChanged("BarcodePagWidth", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool TickADEnable
  {
    get => _TickADEnable;
    set
    {
      SettingsBase settingsBase = this;
      if (_TickADEnable == value)
        return;
      object oldValue = settingsBase.TickADEnable;
      _TickADEnable = value;
      object newValue = settingsBase.TickADEnable;
      settingsBase.OnPropertyChanged("TickADEnable", oldValue, newValue);
    }
  }

  /// <summary>
  /// Ordinal string setting, independent of TaxNumberAtt; changing one does not touch the other.
  /// </summary>
  public  string TaxNo2
  {
    get => _TaxNo2;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_TaxNo2, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.TaxNo2;
      _TaxNo2 = value;
      object newValue = (object) settingsBase.TaxNo2;
      settingsBase.OnPropertyChanged("TaxNo2", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting with the shared early-return guard.
  /// </summary>
  public  bool OrderDetailsAllFun
  {
    get => _OrderDetailsAllFun;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrderDetailsAllFun == value)
        return;
      object oldValue = settingsBase.OrderDetailsAllFun;
      _OrderDetailsAllFun = value;
      object newValue = settingsBase.OrderDetailsAllFun;
      settingsBase.OnPropertyChanged("OrderDetailsAllFun", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the notified values are the boxed old and new flags.
  /// </summary>
  public  bool ExpPDFSingleTask
  {
    get => _ExpPDFSingleTask;
    set
    {
      SettingsBase settingsBase = this;
      if (_ExpPDFSingleTask == value)
        return;
      object oldValue = settingsBase.ExpPDFSingleTask;
      _ExpPDFSingleTask = value;
      object newValue = settingsBase.ExpPDFSingleTask;
      settingsBase.OnPropertyChanged("ExpPDFSingleTask", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool StockListFillBySuppliers
  {
    get => _StockListFillBySuppliers;
    set
    {
      SettingsBase settingsBase = this;
      if (_StockListFillBySuppliers == value)
        return;
      object oldValue = settingsBase.StockListFillBySuppliers;
      _StockListFillBySuppliers = value;
      object newValue = settingsBase.StockListFillBySuppliers;
      settingsBase.OnPropertyChanged("StockListFillBySuppliers", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; its notification name is the literal below, exactly as the property is spelled.
  /// </summary>
  public  bool ex105
  {
    get => _ex105;
    set
    {
      SettingsBase settingsBase = this;
      if (_ex105 == value)
        return;
      object oldValue = settingsBase.ex105;
      _ex105 = value;
      object newValue = settingsBase.ex105;
      settingsBase.OnPropertyChanged("ex105", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool ivareport_idremark
  {
    get => _ivareport_idremark;
    set
    {
      SettingsBase settingsBase = this;
      if (_ivareport_idremark == value)
        return;
      object oldValue = settingsBase.ivareport_idremark;
      _ivareport_idremark = value;
      object newValue = settingsBase.ivareport_idremark;
      settingsBase.OnPropertyChanged("ivareport_idremark", oldValue, newValue);
    }
  }

  /// <summary>
  /// Held as a string, so no numeric parsing takes place; 01 and 1 are different values and
  /// switching between them notifies.
  /// </summary>
  public  string prnServerNo
  {
    get => _prnServerNo;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_prnServerNo, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.prnServerNo;
      _prnServerNo = value;
      object newValue = (object) settingsBase.prnServerNo;
      settingsBase.OnPropertyChanged("prnServerNo", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool SaleReturns
  {
    get => _SaleReturns;
    set
    {
      SettingsBase settingsBase = this;
      if (_SaleReturns == value)
        return;
      object oldValue = settingsBase.SaleReturns;
      _SaleReturns = value;
      object newValue = settingsBase.SaleReturns;
      settingsBase.OnPropertyChanged("SaleReturns", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting, stored and reported separately from OrderOrderByLastUserCodes below.
  /// </summary>
  public  bool OrderOrderByLast2UserCodes
  {
    get => _OrderOrderByLast2UserCodes;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrderOrderByLast2UserCodes == value)
        return;
      object oldValue = settingsBase.OrderOrderByLast2UserCodes;
      _OrderOrderByLast2UserCodes = value;
      object newValue = settingsBase.OrderOrderByLast2UserCodes;
      settingsBase.OnPropertyChanged("OrderOrderByLast2UserCodes", oldValue, newValue);
    }
  }

  /// <summary>
  /// Independent of OrderOrderByLast2UserCodes: both may be true at once, since neither setter
  /// reads or clears the other.
  /// </summary>
  public  bool OrderOrderByLastUserCodes
  {
    get => _OrderOrderByLastUserCodes;
    set
    {
      SettingsBase settingsBase = this;
      if (_OrderOrderByLastUserCodes == value)
        return;
      object oldValue = settingsBase.OrderOrderByLastUserCodes;
      _OrderOrderByLastUserCodes = value;
      object newValue = settingsBase.OrderOrderByLastUserCodes;
      settingsBase.OnPropertyChanged("OrderOrderByLastUserCodes", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting; the literal below keeps the property's own spelling.
  /// </summary>
  public  bool bakupServerDDNS
  {
    get => _bakupServerDDNS;
    set
    {
      SettingsBase settingsBase = this;
      if (_bakupServerDDNS == value)
        return;
      object oldValue = settingsBase.bakupServerDDNS;
      _bakupServerDDNS = value;
      object newValue = settingsBase.bakupServerDDNS;
      settingsBase.OnPropertyChanged("bakupServerDDNS", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting following the shared sequence.
  /// </summary>
  public  bool SyncForceFileInfo
  {
    get => _SyncForceFileInfo;
    set
    {
      SettingsBase settingsBase = this;
      if (_SyncForceFileInfo == value)
        return;
      object oldValue = settingsBase.SyncForceFileInfo;
      _SyncForceFileInfo = value;
      object newValue = settingsBase.SyncForceFileInfo;
      settingsBase.OnPropertyChanged("SyncForceFileInfo", oldValue, newValue);
    }
  }

  /// <summary>
  /// Bool setting with the shared early-return guard.
  /// </summary>
  public  bool prnTicketHeadNvLogo
  {
    get => _prnTicketHeadNvLogo;
    set
    {
      SettingsBase settingsBase = this;
      if (_prnTicketHeadNvLogo == value)
        return;
      object oldValue = settingsBase.prnTicketHeadNvLogo;
      _prnTicketHeadNvLogo = value;
      object newValue = settingsBase.prnTicketHeadNvLogo;
      settingsBase.OnPropertyChanged("prnTicketHeadNvLogo", oldValue, newValue);
    }
  }

  /// <summary>
  /// First of three decimals set one at a time; assigning tscT0X and then tscT0Y raises two
  /// separate notifications, X first.
  /// </summary>
  public  decimal tscT0X
  {
    get => _tscT0X;
    set
    {
      SettingsBase settingsBase = this;
      if (_tscT0X == value)
        return;
      object oldValue = settingsBase.tscT0X;
      _tscT0X = value;
      object newValue = settingsBase.tscT0X;
      settingsBase.OnPropertyChanged("tscT0X", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting; no relationship to tscT0X or tscT0H is enforced here.
  /// </summary>
  public  decimal tscT0Y
  {
    get => _tscT0Y;
    set
    {
      SettingsBase settingsBase = this;
      if (_tscT0Y == value)
        return;
      object oldValue = settingsBase.tscT0Y;
      _tscT0Y = value;
      object newValue = settingsBase.tscT0Y;
      settingsBase.OnPropertyChanged("tscT0Y", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting; no minimum applies, so zero is stored and reported like any other change.
  /// </summary>
  public  decimal tscT0H
  {
    get => _tscT0H;
    set
    {
      SettingsBase settingsBase = this;
      if (_tscT0H == value)
        return;
      object oldValue = settingsBase.tscT0H;
      _tscT0H = value;
      object newValue = settingsBase.tscT0H;
      settingsBase.OnPropertyChanged("tscT0H", oldValue, newValue);
    }
  }

  /// <summary>
  /// String setting whose text is stored unchanged; the casts around it are reference conversions
  /// only.
  /// </summary>
  public  string tscT0_Text
  {
    get => _tscT0_Text;
    set
    {
      SettingsBase settingsBase = this;
      if (string.Equals(_tscT0_Text, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.tscT0_Text;
      _tscT0_Text = value;
      object newValue = (object)settingsBase.tscT0_Text;
      settingsBase.OnPropertyChanged("tscT0_Text", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting with no range check.
  /// </summary>
  public  decimal IVA_SYS5
  {
    get => _IVA_SYS5;
    set
    {
      SettingsBase settingsBase = this;
      if (_IVA_SYS5 == value)
        return;
      object oldValue = settingsBase.IVA_SYS5;
      _IVA_SYS5 = value;
      object newValue = settingsBase.IVA_SYS5;
      settingsBase.OnPropertyChanged("IVA_SYS5", oldValue, newValue);
    }
  }

  /// <summary>
  /// Separate decimal from IVA_SYS5; changing one never notifies under the other's name.
  /// </summary>
  public  decimal IVA_SYS5_1
  {
    get => _IVA_SYS5_1;
    set
    {
      SettingsBase settingsBase = this;
      if (_IVA_SYS5_1 == value)
        return;
      object oldValue = settingsBase.IVA_SYS5_1;
      _IVA_SYS5_1 = value;
      object newValue = settingsBase.IVA_SYS5_1;
      settingsBase.OnPropertyChanged("IVA_SYS5_1", oldValue, newValue);
    }
  }

  /// <summary>
  /// Decimal setting; the scale-insensitive comparison means 0 and 0.00 count as the same value.
  /// </summary>
  public  decimal BarcodeExpBlank3
  {
    get => _BarcodeExpBlank3;
    set
    {
      SettingsBase settingsBase = this;
      if (_BarcodeExpBlank3 == value)
        return;
      object oldValue = settingsBase.BarcodeExpBlank3;
      _BarcodeExpBlank3 = value;
      object newValue = settingsBase.BarcodeExpBlank3;
      settingsBase.OnPropertyChanged("BarcodeExpBlank3", oldValue, newValue);
    }
  }

  /// <summary>
  /// Backed by the field ate rather than one named after the property; any code reading ate
  /// directly sees the same value this getter returns.
  /// </summary>
  public  string StockPreviwType
  {
    get => ate;
    set
    {
      SettingsBase settingsBase = this;
      // The check reads ate, while the notification below still carries the name StockPreviwType.
      if (string.Equals(ate, value, StringComparison.Ordinal))
        return;
      object oldValue = (object) settingsBase.StockPreviwType;
      ate = value;
      object newValue = (object) settingsBase.StockPreviwType;
      settingsBase.OnPropertyChanged("StockPreviwType", oldValue, newValue);
    }
  }

  /// <summary>
  /// Last setting in this class; a value of zero is stored and, when it replaces a nonzero value,
  /// reported like any other change.
  /// </summary>
  public  decimal BaiZhiAlert
  {
    get => _BaiZhiAlert;
    set
    {
      SettingsBase settingsBase = this;
      if (_BaiZhiAlert == value)
        return;
      object oldValue = settingsBase.BaiZhiAlert;
      _BaiZhiAlert = value;
      object newValue = settingsBase.BaiZhiAlert;
      settingsBase.OnPropertyChanged("BaiZhiAlert", oldValue, newValue);
    }
  }
}
