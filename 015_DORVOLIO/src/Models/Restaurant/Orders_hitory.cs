/*
 * Holds one order header in the restaurant order history: its dates, payment split, invoice and
 * e-invoice fields, and its line items. The same class is mapped to a table by FreeSql, shown as a
 * data table by BootstrapBlazor through its column attributes, and serialized with
 * Newtonsoft.Json. Every setter follows one pattern: return early when the new value equals the
 * stored one, otherwise store it and call OnPropertyChanged inherited from DataTableBase. The line
 * items are loaded through the OrderDetail navigation, which pairs each detail's OrderID with this
 * header's OrderID key.
 */
using BootstrapBlazor.Components;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;


namespace DORVOLIO.Models.Restaurant {
  /// <summary>
  /// With OptOut, Newtonsoft.Json serializes every public property unless it is marked to be
  /// ignored, so a property without [JsonProperty], such as Vouchers, is still written and read.
  /// </summary>
  [JsonObjectAttribute(MemberSerialization.OptOut)]
  public class Orders_hitory : DataTableBase {
    /// <summary>
    /// Backing fields for the properties below; the setters write them only after an equality
    /// check.
    /// </summary>
    private DateTime? _OrderDate;
    private int _OrderID;
    private string _CustomerID;
    private int? _FacturaID;
    private decimal? _SubTotal;
    private string _PayMode;
    private decimal? _Cash;
    private decimal? _VISA;
    private decimal? _Vouchers;
    private decimal? _PayOthers;
    private string _txtInvoice;
    private int? _Body;
    private DateTime? _OrderTime;
    private DateTime? _RequiredDate;
    private DateTime? _ShippedDate;
    private string _Remark;
    private string _ibnumber = null;
    private string _EInvoiceUUID;
    private string _EInvoiceNote;
    private string _EInvoiceNumber;
    private List<Orders_hitory_Details> _OrderDetail;

    /// <summary>
    /// Only the date part is shown in the table; the time of day lives in OrderTime.
    /// </summary>
    [AutoGenerateColumn(FormatString = "yyyy-MM-dd")]
    [JsonProperty]
    [DisplayName("日期")]
    public DateTime? OrderDate {
      get {
        return _OrderDate;
      }
      set {
        // Returning early on an equal value means repeated assignments of the same value raise no
        // change notification.
        if (_OrderDate == value) return;
        _OrderDate = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// OrderID is the FreeSql primary key and cannot be edited in the generated table; the table
    /// opens sorted on it in descending order, so the highest numbers come first.
    /// </summary>
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, DefaultSort = true, DefaultSortOrder = SortOrder.Desc, Order = 1)]
    [JsonProperty]
    [Column(IsPrimary = true)]
    [DisplayName("流水号")]
    public int OrderID {
      get {
        return _OrderID;
      }
      set {
        if (_OrderID == value) return;
        _OrderID = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// Hidden in the generated table but still mapped and serialized; the same holds for the other
    /// properties marked Visible = false.
    /// </summary>
    [AutoGenerateColumn(Visible = false)]
    [DisplayName("台号/客户")]
    [JsonProperty]
    public string CustomerID {
      get {
        return _CustomerID;
      }
      set {
        if (_CustomerID == value) return;
        _CustomerID = value;
        OnPropertyChanged();
      }
    }
    [DisplayName("发票")]
    [JsonProperty]
    public int? FacturaID {
      get {
        return _FacturaID;
      }
      set {
        if (_FacturaID == value) return;
        _FacturaID = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// Stored as decimal(19,4) but shown with two decimals, so a stored 12.3456 is displayed as
    /// 12.35 while the full precision stays in the database.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    [DisplayName("合计")]
    public decimal? SubTotal {
      get {
        return _SubTotal;
      }
      set {
        if (_SubTotal == value) return;
        _SubTotal = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false)]
    [DisplayName("付款方式")]
    [JsonProperty]
    [Column(StringLength = 50)]
    public string PayMode {
      get {
        return _PayMode;
      }
      set {
        if (_PayMode == value) return;
        _PayMode = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// Cash, VISA, Vouchers and PayOthers are the parts of the payment; BreakPoint.Large limits
    /// these columns to large screens.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.Large)]
    [DisplayName("现金")]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    public decimal? Cash {
      get {
        return _Cash;
      }
      set {
        if (_Cash == value) return;
        _Cash = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.Large)]
    [DisplayName("VISA")]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    public decimal? VISA {
      get {
        return _VISA;
      }
      set {
        if (_VISA == value) return;
        _VISA = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// Has no [Column] attribute, so FreeSql maps it with its default settings rather than the
    /// decimal(19,4) type used by the other payment fields.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.Large)]
    [DisplayName("代金券")]
    public decimal? Vouchers {
      get {
        return _Vouchers;
      }
      set {
        if (_Vouchers == value) return;
        _Vouchers = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.Large)]
    [DisplayName("其他")]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    public decimal? PayOthers {
      get {
        return _PayOthers;
      }
      set {
        if (_PayOthers == value) return;
        _PayOthers = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// StringLength = -1 asks FreeSql for an unbounded text column instead of a fixed length.
    /// </summary>
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [Column(StringLength = -1)]
    [DisplayName("发票抬头")]
    public string txtInvoice {
      get {
        return _txtInvoice;
      }
      set {
        if (_txtInvoice == value) return;
        _txtInvoice = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [DisplayName("人数")]
    public int? Body {
      get {
        return _Body;
      }
      set {
        if (_Body == value) return;
        _Body = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false, FormatString = "HH:mm:ss")]
    [JsonProperty]
    [DisplayName("单据时间")]
    public DateTime? OrderTime {
      get {
        return _OrderTime;
      }
      set {
        if (_OrderTime == value) return;
        _OrderTime = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false, FormatString = "HH:mm:ss")]
    [JsonProperty]
    [DisplayName("单据时间")]
    public DateTime? RequiredDate {
      get {
        return _RequiredDate;
      }
      set {
        if (_RequiredDate == value) return;
        _RequiredDate = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false, FormatString = "HH:mm:ss")]
    [JsonProperty]
    [DisplayName("送餐时间")]
    public DateTime? ShippedDate {
      get {
        return _ShippedDate;
      }
      set {
        if (_ShippedDate == value) return;
        _ShippedDate = value;
        OnPropertyChanged();
      }
    }
    [DisplayName("备注")]
    [JsonProperty]
    [Column(StringLength = -1)]
    public string Remark {
      get {
        return _Remark;
      }
      set {
        if (_Remark == value) return;
        _Remark = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// Excluded from the database and from the generated table, yet still serialized, so it exists
    /// only on the object and in JSON.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    public string ibnumber {
      get {
        return _ibnumber;
      }
      set {
        if (_ibnumber == value) return;
        _ibnumber = value;
        OnPropertyChanged();
      }
    }
    /// <summary>
    /// The three e-invoice fields are hidden from the table and limited to 450, 450 and 100
    /// characters in the database.
    /// </summary>
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [Column(StringLength = 450)]
    [DisplayName("电子发票UUID")]
    public string EInvoiceUUID {
      get {
        return _EInvoiceUUID;
      }
      set {
        if (_EInvoiceUUID == value) return;
        _EInvoiceUUID = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [Column(StringLength = 450)]
    [DisplayName("电子发票Note")]
    public string EInvoiceNote {
      get {
        return _EInvoiceNote;
      }
      set {
        if (_EInvoiceNote == value) return;
        _EInvoiceNote = value;
        OnPropertyChanged();
      }
    }
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [Column(StringLength = 100)]
    [DisplayName("电子发票号码")]
    public string EInvoiceNumber {
      get {
        return _EInvoiceNumber;
      }
      set {
        if (_EInvoiceNumber == value) return;
        _EInvoiceNumber = value;
        OnPropertyChanged();
      }
    }



    /// <summary>
    /// One-to-many navigation: the rows of Orders_hitory_Details whose OrderID equals this OrderID.
    /// The Ignore setting keeps the list out of the generated table.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Navigate(nameof(Orders_hitory_Details.OrderID))]
    public virtual List<Orders_hitory_Details> OrderDetail {
      get {
        return _OrderDetail;
      }
      set {
        // List<T> does not override Equals, so this compares references: assigning a different
        // list with the same items still stores it and raises a notification.
        if (Equals(_OrderDetail, value)) return;
        _OrderDetail = value;
        OnPropertyChanged();
      }
    }
  }
}
