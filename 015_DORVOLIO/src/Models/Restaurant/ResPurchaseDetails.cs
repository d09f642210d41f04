/*
 * Defines purchase-line entities that FreeSql maps to the "Purchase Details" table, and that
 * BootstrapBlazor grids and Newtonsoft JSON (opt-in members only) display and serialize. Each
 * property setter first compares the new value with the stored one. It returns early when they are
 * equal, and otherwise stores the value and calls OnPropertyChanged inherited from DataTableBase.
 * ResPurchaseDetails holds the core line and a computed Total. ResPurchaseDetailsFull adds
 * pricing, packaging, dimension and batch fields. ResPurchaseDetailsPro is a separate reduced view
 * of the same table whose OrderDate can come from the linked purchase.
 */
using System;

namespace DORVOLIO.Models.Restaurant;

using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

/// <summary>
/// 采购明细 - Compras
/// </summary>
[JsonObject(MemberSerialization.OptIn), Table(Name = "Purchase Details")]
public class ResPurchaseDetails : DORVOLIO.Models.Dto.DataTableBase {

    /// <summary>
    /// FreeSql treats ID as an identity column, so the database supplies its value on insert; the
    /// grid hides it.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false), JsonProperty, FreeSql.DataAnnotations.Column(IsIdentity = true)]
    public int ID {
        get => _ID;
        set {
            // The equality guard means assigning the current value raises no change notification;
            // every setter in these classes follows this pattern.
            if (_ID == value) return;
            _ID = value;
            OnPropertyChanged(cd.ID);
        }
    }

    private int _ID;

    /// <summary>
    /// 采购/拖出单ID
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false), JsonProperty]
    public int? OrderID {
        // A nullable OrderID lets a line exist before it is attached to a purchase; Purchases
        // resolves through it.
        get => _OrderID;
        set {
            if (_OrderID == value) return;
            _OrderID = value;
            OnPropertyChanged(cd.OrderID);
        }
    }

    private int? _OrderID;

    /// <summary>
    /// 產品ID
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false), JsonProperty]
    public int ProductID {
        get => _ProductID;
        set {
            if (_ProductID == value) return;
            _ProductID = value;
            OnPropertyChanged(cd.ProductID);
        }
    }

    private int _ProductID;

    /// <summary>
    /// 编号
    /// </summary>
    [JsonProperty, FreeSql.DataAnnotations.Column(StringLength = 128), System.ComponentModel.DisplayName("编号")]
    public string UserCode {
        get => _UserCode;
        set {
            // The comparison is ordinal and case-sensitive, so changing only letter case counts as
            // a change and notifies, while null assigned over null does not.
            if (string.Equals(_UserCode, value, StringComparison.Ordinal)) return;
            _UserCode = value;
            OnPropertyChanged(cd.UserCode);
        }
    }

    private string _UserCode;

    /// <summary>
    /// 产品条码
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false), System.ComponentModel.DisplayName("条码")]
    [JsonProperty, FreeSql.DataAnnotations.Column(StringLength = 128)]
    public string BarCode {
        get => _BarCode;
        set {
            if (string.Equals(_BarCode, value, StringComparison.Ordinal)) return;
            _BarCode = value;
            OnPropertyChanged(cd.BarCode);
        }
    }

    private string _BarCode;

    /// <summary>
    /// 产品名称
    /// </summary>
    [JsonProperty, System.ComponentModel.DisplayName("菜品")]
    public string ProductName {
        get => _ProductName;
        set {
            if (string.Equals(_ProductName, value, StringComparison.Ordinal)) return;
            _ProductName = value;
            OnPropertyChanged(cd.ProductName);
        }
    }

    private string _ProductName;

    /// <summary>
    /// 數量
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(FormatString = "N0", Align = BootstrapBlazor.Components.Alignment.Center),
     JsonProperty,
     FreeSql.DataAnnotations.Column(DbType = "numeric(18,3)"),
     System.ComponentModel.DisplayName("数量")]
    public decimal Quantity {
        // The column keeps three decimal places (numeric(18,3)), but the grid's N0 format shows
        // the quantity rounded to a whole number.
        get => _Quantity;
        set {
            if (decimal.Equals(_Quantity, value)) return;
            _Quantity = value;
            // Total is computed from Quantity, so its notification is raised too; without it a
            // bound Total cell would keep showing the old amount.
            OnPropertyChanged(cd.Total);
            OnPropertyChanged(cd.Quantity);
        }
    }

    private decimal _Quantity;

    /// <summary>
    /// UnitPrice is stored as decimal(19,4) and shown with two decimals, right-aligned.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(FormatString = "N2", Align = BootstrapBlazor.Components.Alignment.Right),
     JsonProperty,
     FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)"),
     System.ComponentModel.DisplayName("进货价")]
    public decimal UnitPrice {
        get => _UnitPrice;
        set {
            if (decimal.Equals(_UnitPrice, value)) return;
            _UnitPrice = value;
            // Total depends on UnitPrice as well, so it is notified before UnitPrice itself.
            OnPropertyChanged(cd.Total);
            OnPropertyChanged(cd.UnitPrice);
        }
    }

    private decimal _UnitPrice;

    /// <summary>
    /// 折扣
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(FormatString = "N2", Align = BootstrapBlazor.Components.Alignment.Right),
     JsonProperty, System.ComponentModel.DisplayName("折扣")]
    public int? Discount {
        // Discount is a whole-number percentage that Total subtracts from 100.
        get => _Discount;
        set {
            // Null and 0 compare as different here, so switching between them notifies even though
            // Total treats both as 0.
            if (_Discount == value) return;
            _Discount = value;
            OnPropertyChanged(cd.Total);
            OnPropertyChanged(cd.Discount);
        }
    }

    /// <summary>
    /// Starting at 0 rather than null gives a new line no discount by default.
    /// </summary>
    private int? _Discount = 0;

    /// <summary>
    /// FreeSql ignores Total, so it is never stored and exists only for JSON and the (hidden) grid
    /// column.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(FormatString = "N2", Visible = false, Align = BootstrapBlazor.Components.Alignment.Right),
     JsonProperty,
     FreeSql.DataAnnotations.Column(IsIgnore = true),
     System.ComponentModel.DisplayName("合计")]
    public decimal Total {
        // The getter recomputes from the other fields on each read; for example Quantity 3,
        // UnitPrice 10.00, Discount 15 gives 3 × 10.00 × 85 / 100 = 25.50, and a null Discount
        // counts as 0.
        get => Quantity * UnitPrice * (100 - Convert.ToDecimal(Discount ?? 0)) / 100;
        set {
            if (decimal.Equals(_Total, value)) return;
            _Total = value;
            OnPropertyChanged(cd.Total);
        }
    }

    private decimal _Total;

    /// <summary>
    /// FreeSql resolves this navigation through OrderID; the grid ignores it, so it never appears
    /// as a column.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Ignore = true), FreeSql.DataAnnotations.Navigate("OrderID")]
    public virtual ResPurchase Purchases {
        get => _Purchases;
        set {
            if (Equals(_Purchases, value)) return;
            _Purchases = value;
            OnPropertyChanged(cd.Purchases);
        }
    }

    private ResPurchase _Purchases;

    /// <summary>
    /// 产品
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Ignore = true), FreeSql.DataAnnotations.Navigate("ProductID")]
    public virtual ResProductsLite Products {
        get => _Products;
        set {
            if (Equals(_Products, value)) return;
            _Products = value;
            OnPropertyChanged(cd.Products);
        }
    }

    private ResProductsLite _Products;

}



/// <summary>
/// The subclass shares the base table mapping and adds columns, so it reads and writes the same
/// rows with more fields.
/// </summary>
[JsonObject(MemberSerialization.OptIn), Table(Name = "Purchase Details")]
public class ResPurchaseDetailsFull : ResPurchaseDetails {

    /// <summary>
    /// 税
    /// </summary>
    [JsonProperty, System.ComponentModel.DisplayName("税%")]
    public float? Tax {
        // Tax is a float percentage; the null check means clearing it notifies only when it held a
        // value.
        get => _Tax;
        set {
            if (_Tax == value) return;
            _Tax = value;
            OnPropertyChanged(cd.Tax);
        }
    }

    private float? _Tax;

    /// <summary>
    /// 销售价   
    /// </summary>
    [JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)"), System.ComponentModel.DisplayName("销售价")]
    public decimal? PriceSale {
        // Stored as decimal(19,4); the constructor starts it at 0 rather than null.
        get => _PriceSale;
        set {
            if (_PriceSale == value) return;
            _PriceSale = value;
            OnPropertyChanged(cd.PriceSale);
        }
    }

    private decimal? _PriceSale;

    /// <summary>
    ///  采购单位数量 
    /// </summary>
    [JsonProperty]
    public int? QuantityPerUnit {
        // QuantityPerUnit and QuantityPerUnit2nd start at 1 from the constructor, so a new line
        // has a unit size of one.
        get => _QuantityPerUnit;
        set {
            if (_QuantityPerUnit == value) return;
            _QuantityPerUnit = value;
            OnPropertyChanged(cd.QuantityPerUnit);
        }
    }

    private int? _QuantityPerUnit;

    /// <summary>
    /// 包数量
    /// </summary>
    [JsonProperty]
    public int? Bultos {
        get => _Bultos;
        set {
            if (_Bultos == value) return;
            _Bultos = value;
            OnPropertyChanged(cd.Bultos);
        }
    }

    private int? _Bultos;

    /// <summary>
    /// 批发采购单位数量
    /// </summary>
    [JsonProperty]
    public int? QuantityPerUnit2nd {
        get => _QuantityPerUnit2nd;
        set {
            if (_QuantityPerUnit2nd == value) return;
            _QuantityPerUnit2nd = value;
            OnPropertyChanged(cd.QuantityPerUnit2nd);
        }
    }

    private int? _QuantityPerUnit2nd;

    [JsonProperty]
    public int? Bultos2nd {
        get => _Bultos2nd;
        set {
            if (_Bultos2nd == value) return;
            _Bultos2nd = value;
            OnPropertyChanged(cd.Bultos2nd);
        }
    }

    private int? _Bultos2nd;

    /// <summary>
    /// JsonMap has FreeSql map this property's value as JSON; it is hidden from the grid.
    /// </summary>
    [AutoGenerateColumn(Visible = false), FreeSql.DataAnnotations.JsonMap(), JsonProperty, FreeSql.DataAnnotations.Column(StringLength = -2)]
    public string fjson {
        get => _fjson;
        set {
            if (string.Equals(_fjson, value, StringComparison.Ordinal)) return;
            _fjson = value;
            OnPropertyChanged(cd.fjson);
        }
    }

    private string _fjson;

    /// <summary>
    /// 进货价   
    /// </summary>
    [JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
    public decimal? PriceFactory {
        // PriceFactory also starts at 0 from the constructor; it is separate from the base
        // UnitPrice.
        get => _PriceFactory;
        set {
            if (_PriceFactory == value) return;
            _PriceFactory = value;
            OnPropertyChanged(cd.PriceFactory);
        }
    }

    private decimal? _PriceFactory;

    /// <summary>
    /// 高
    /// </summary>
    [JsonProperty()]
    public double? height {
        get => _height;
        set {
            if (_height == value) return;
            _height = value;
            OnPropertyChanged(cd.height);
        }
    }

    private double? _height;

    /// <summary>
    /// 长
    /// </summary>
    [JsonProperty()]
    public double? length {
        get => _length;
        set {
            if (_length == value) return;
            _length = value;
            OnPropertyChanged(cd.length);
        }
    }

    private double? _length;

    /// <summary>
    /// 重量
    /// </summary>
    [JsonProperty()]
    public double? weight {
        get => _weight;
        set {
            if (_weight == value) return;
            _weight = value;
            OnPropertyChanged(cd.weight);
        }
    }

    private double? _weight;

    /// <summary>
    /// 宽
    /// </summary>
    [JsonProperty()]
    public double? width {
        get => _width;
        set {
            if (_width == value) return;
            _width = value;
            OnPropertyChanged(cd.width);
        }
    }

    private double? _width;

    /// <summary>
    /// 复选框
    /// </summary>
    [JsonProperty()]
    public int? Option1 {
        // Reads never return null because a null field reads as 0, but the setter still compares
        // against the raw field, so assigning 0 over null stores it and notifies.
        get => _Option1 ?? 0;
        set {
            if (_Option1 == value) return;
            _Option1 = value;
            OnPropertyChanged(cd.Option1);
        }
    }

    private int? _Option1;

    /// <summary>
    /// 备注说明
    /// </summary>
    [JsonProperty(), FreeSql.DataAnnotations.Column(StringLength = 300),]
    public string Action {
        get => _Action;
        set {
            if (string.Equals(_Action, value, StringComparison.Ordinal)) return;
            _Action = value;
            OnPropertyChanged(cd.Action);
        }
    }

    private string _Action;

    /// <summary>
    /// 批次编号
    /// </summary>
    [JsonProperty(), FreeSql.DataAnnotations.Column(StringLength = 128), System.ComponentModel.DisplayName("批次")]
    public string BatchCode {
        get => _BatchCode;
        set {
            if (string.Equals(_BatchCode, value, StringComparison.Ordinal)) return;
            _BatchCode = value;
            OnPropertyChanged(cd.BatchCode);
        }
    }

    private string _BatchCode;

    /// <summary>
    /// Defaults are written to the backing fields directly, so construction raises no
    /// property-change notifications.
    /// </summary>
    public ResPurchaseDetailsFull() : base() {
        _PriceSale = 0;
        _QuantityPerUnit = 1;
        _QuantityPerUnit2nd = 1;
        _PriceFactory = 0;
        _Option1 = 0;
    }

}



/// <summary>
/// This type does not inherit ResPurchaseDetails; it redeclares only some of its columns on the
/// same table and has no Discount or Total.
/// </summary>
[JsonObject(MemberSerialization.OptIn), Table(Name = "Purchase Details")]
public class ResPurchaseDetailsPro : DORVOLIO.Models.Dto.DataTableBase {

    /// <summary>
    /// 采购创建时间
    /// </summary>
    [JsonProperty, FreeSql.DataAnnotations.Column(IsIgnore = true), AutoGenerateColumn(FormatString = "yyyy-MM-dd"), System.ComponentModel.DisplayName("日期")]
    public DateTime OrderDate {
        // The date falls back in order: an explicit value, then the parent purchase's OrderDate,
        // then today's date.
        get => _OrderDate ?? Purchases?.OrderDate ?? DateTime.Now.Date;
        set {
            // The guard compares against the effective date, including the fallbacks, so assigning
            // a value equal to the parent's or today's date leaves _OrderDate null and the
            // property keeps following the fallback chain.
            if (OrderDate == value) return;
            _OrderDate = value;
            OnPropertyChanged(cd.OrderDate);
        }
    }

    /// <summary>
    /// The field starts as null until a date is assigned.
    /// </summary>
    private DateTime? _OrderDate = null;

    /// <summary>
    /// The key columns are hidden and read-only in both the add and edit forms, so users cannot
    /// change them through generated editors.
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false), JsonProperty, FreeSql.DataAnnotations.Column(IsIdentity = true)]
    public int ID {
        get => _ID;
        set {
            if (_ID == value) return;
            _ID = value;
            OnPropertyChanged(cd.ID);
        }
    }

    private int _ID;

    [AutoGenerateColumn(Visible = false, IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false), JsonProperty]
    public int? OrderID {
        get => _OrderID;
        set {
            if (_OrderID == value) return;
            _OrderID = value;
            OnPropertyChanged(cd.OrderID);
        }
    }

    private int? _OrderID;

    [AutoGenerateColumn(Visible = false, IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false), JsonProperty]
    public int ProductID {
        get => _ProductID;
        set {
            if (_ProductID == value) return;
            _ProductID = value;
            OnPropertyChanged(cd.ProductID);
        }
    }

    private int _ProductID;

    /// <summary>
    /// 品項的號碼 
    /// </summary>
    [JsonProperty, FreeSql.DataAnnotations.Column(StringLength = 128), System.ComponentModel.DisplayName("编号"), AutoGenerateColumn(Visible = false)]
    public string UserCode {
        get => _UserCode;
        set {
            if (string.Equals(_UserCode, value, StringComparison.Ordinal)) return;
            _UserCode = value;
            OnPropertyChanged(cd.UserCode);
        }
    }

    private string _UserCode;

    /// <summary>
    /// 產品名稱
    /// </summary>
    [JsonProperty, System.ComponentModel.DisplayName("菜品")]
    [AutoGenerateColumn(Visible = false)]
    public string ProductName {
        get => _ProductName;
        set {
            if (string.Equals(_ProductName, value, StringComparison.Ordinal)) return;
            _ProductName = value;
            OnPropertyChanged(cd.ProductName);
        }
    }

    private string _ProductName;

    /// <summary>
    /// 數量
    /// </summary>
    [AutoGenerateColumn(FormatString = "N0", Align = BootstrapBlazor.Components.Alignment.Center)]
    [JsonProperty, FreeSql.DataAnnotations.Column(DbType = "numeric(18,3)"), System.ComponentModel.DisplayName("数量")]
    public decimal Quantity {
        // Here Quantity and UnitPrice notify only themselves, since this type has no computed
        // total.
        get => _Quantity;
        set {
            if (_Quantity == value) return;
            _Quantity = value;
            OnPropertyChanged(cd.Quantity);
        }
    }

    private decimal _Quantity;

    [AutoGenerateColumn(FormatString = "N2", Align = BootstrapBlazor.Components.Alignment.Right)]
    [JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)"), System.ComponentModel.DisplayName("进货价")]
    public decimal UnitPrice {
        get => _UnitPrice;
        set {
            if (_UnitPrice == value) return;
            _UnitPrice = value;
            OnPropertyChanged(cd.UnitPrice);
        }
    }

    private decimal _UnitPrice;

    /// <summary>
    /// Navigation through OrderID to the parent purchase, which also serves as the second source
    /// for OrderDate.
    /// </summary>
    [AutoGenerateColumn(Ignore = true), FreeSql.DataAnnotations.Navigate("OrderID")]
    public virtual ResPurchase Purchases {
        get => _Purchases;
        set {
            if (Equals(_Purchases, value)) return;
            _Purchases = value;
            // While _OrderDate is null, OrderDate reads from the parent, so replacing Purchases
            // can change it and must notify it too.
            OnPropertyChanged(cd.OrderDate);
            OnPropertyChanged(cd.Purchases);
        }
    }

    private ResPurchase _Purchases;

}
