/*
 * Holds one line item of a historical order: the product code, name, quantity, discount, unit
 * price and tax rate, plus amounts computed from them. TaxTotal, BaseTotal and Total are
 * recomputed from the inputs on every read and are not stored in the database. Each input setter
 * also raises notifications for the amounts that depend on it, so bound views refresh those
 * columns together.
 */
using BootstrapBlazor.Components;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant {
  [JsonObjectAttribute(MemberSerialization.OptOut)]
  public class Orders_hitory_Details : DataTableBase {
    private int? _OrderID;
    private string _UserCode;
    private string _ProductName;
    private int _Quantity;
    private float _Discount;
    private decimal _UnitPrice;
    /// <summary>
    /// Defaults to a 10% rate; the computed amounts also fall back to 0.1 when Tax is set to null.
    /// </summary>
    private float? _Tax = 0.1f;
    private decimal _TaxTotal;
    private decimal _BaseTotal;
    private decimal? _PriceBase;
    private decimal _Total;
    private Orders_hitory _Orders_hitory;

    /// <summary>
    /// Nullable key that links the line to its header; see the Orders_hitory navigation at the end
    /// of the class.
    /// </summary>
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    public int? OrderID {
      get {
        return _OrderID;
      }
      set {
        if (_OrderID == value) return;
        _OrderID = value;
        OnPropertyChanged();
      }
    }
    [JsonProperty]
    [Column(StringLength = 128)]
    [DisplayName("编号")]
    public string UserCode {
      get {
        return _UserCode;
      }
      set {
        if (_UserCode == value) return;
        _UserCode = value;
        // PhotoUrl is built from UserCode, so a code change must refresh the image column as well.
        OnPropertyChanged(nameof(PhotoUrl));
        OnPropertyChanged();
      }
    }
    [JsonProperty]
    [Column(StringLength = 128)]
    [DisplayName("菜品")]
    public string ProductName {
      get {
        return _ProductName;
      }
      set {
        if (_ProductName == value) return;
        _ProductName = value;
        OnPropertyChanged();
      }
    }
    [JsonProperty]
    [DisplayName("数量")]
    public int Quantity {
      get {
        return _Quantity;
      }
      set {
        if (_Quantity == value) return;
        _Quantity = value;
        // Quantity, Discount and UnitPrice all feed the three computed amounts, so each of their
        // setters raises a notification for every one of them.
        OnPropertyChanged(nameof(TaxTotal));  //计算后续显示
        OnPropertyChanged(nameof(BaseTotal));  //计算后续显示
        OnPropertyChanged(nameof(Total));  //计算后续显示
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// A percentage on a 0 to 100 scale: the amounts multiply by (100 - Discount) / 100, so 10
    /// means 10% off.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [DisplayName("折扣")]
    public float Discount {
      get {
        return _Discount;
      }
      set {
        if (_Discount == value) return;
        _Discount = value;
        OnPropertyChanged(nameof(TaxTotal));  //计算后续显示
        OnPropertyChanged(nameof(BaseTotal));  //计算后续显示
        OnPropertyChanged(nameof(Total));  //计算后续显示
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    [DisplayName("单价")]
    public decimal UnitPrice {
      get {
        return _UnitPrice;
      }
      set {
        if (_UnitPrice == value) return;
        _UnitPrice = value;
        OnPropertyChanged(nameof(TaxTotal));  //计算后续显示
        OnPropertyChanged(nameof(BaseTotal));  //计算后续显示
        OnPropertyChanged(nameof(Total));  //计算后续显示
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [DisplayName("税%")]
    public float? Tax {
      get {
        return _Tax;
      }
      set {
        if (_Tax == value) return;
        _Tax = value;
        // Total does not depend on the tax rate, so only TaxTotal and BaseTotal are refreshed
        // here.
        OnPropertyChanged(nameof(TaxTotal));  //计算后续显示
        OnPropertyChanged(nameof(BaseTotal));  //计算后续显示
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("税额")]
    public decimal TaxTotal {
      get {
        // UnitPrice is treated as tax-inclusive, and the tax share of a price is rate / (1 +
        // rate). Example: Quantity 2, UnitPrice 11, Tax 0.1, Discount 0 gives 2 * 11 * 0.1 / 1.1 =
        // 2.00. The float rate is widened to double, and Convert.ToDecimal rounds the result to 15
        // significant digits.
        decimal _Tax = Convert.ToDecimal((Tax ?? 0.1) / (1 + (Tax ?? 0.1)));
        return Quantity * (UnitPrice * _Tax) * (100 - Convert.ToDecimal(Discount)) / 100;
      }
      set {
        if (_TaxTotal == value) return;
        // The getter never reads _TaxTotal, so a value assigned here, for example by
        // deserialization, does not change what the property returns.
        SetProperty(ref _TaxTotal, value);
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("不含税")]
    public decimal BaseTotal {
      get {
        // The net share is 1 / (1 + rate); with the numbers above, 2 * 11 / 1.1 = 20.00, and
        // TaxTotal + BaseTotal equals Total.
        decimal _Tax = Convert.ToDecimal((double)1 / (1 + (Tax ?? 0.1)));
        return Quantity * (UnitPrice * _Tax) * (100 - Convert.ToDecimal(Discount)) / 100;
      }
      set {
        if (_BaseTotal == value) return;
        SetProperty(ref _BaseTotal, value);
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Visible = false)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("不含税")]
    public decimal? PriceBase {
      get {
        return _PriceBase;
      }
      set {
        if (_PriceBase == value) return;
        _PriceBase = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("合计")]
    public decimal Total {
      get {
        // Gross line amount with the discount applied: Quantity 2, UnitPrice 11, Discount 10 gives
        // 22 * 90 / 100 = 19.80.
        return Quantity * UnitPrice * (100 - Convert.ToDecimal(Discount)) / 100;
      }
      set {
        if (_Total == value) return;
        SetProperty(ref _Total, value);
      }
    }
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 2)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("图片")]
    public string PhotoUrl {
      get {
        // Derived path with no backing field; a null UserCode concatenates as empty and gives
        // "Product/.jpg".
        return "Product/" + UserCode + ".jpg";
      }
      set {
        // Nothing is stored; assigning a different value only raises a notification and the getter
        // keeps returning the derived path.
        if (PhotoUrl == value) return;
        OnPropertyChanged();
      }
    }

    /// <summary>
    /// Many-to-one navigation: TempPrimary makes FreeSql match this line's OrderID against the
    /// header's FacturaID instead of the header's primary key.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [Navigate(nameof(OrderID), TempPrimary = "FacturaID")]
    public virtual Orders_hitory Orders_hitory {
      get {
        return _Orders_hitory;
      }
      set {
        if (Equals(_Orders_hitory, value)) return;
        _Orders_hitory = value;
        OnPropertyChanged();
      }
    }
  }
}
