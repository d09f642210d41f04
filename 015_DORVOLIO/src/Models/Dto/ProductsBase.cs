/*
 * Holds one product row, mapped by FreeSql onto the existing Products table without structure sync
 * and shown in BootstrapBlazor generated tables and forms. Every setter raises a change
 * notification only when the value actually changes. Several values depend on UserCode: BarCode
 * falls back to it when blank, and PhotoUrl is built from it. The UserCode setter therefore also
 * notifies those two properties. ProductsBaseImport extends the row with pack sizes, supplier and
 * category ids, and an edit-date string, and maps onto the same table.
 */
using DORVOLIO.Models.Entity;
using static DORVOLIO.Enums;

namespace DORVOLIO.Models.Dto;

/// <summary>
/// Opt-in JSON means only members marked JsonProperty are serialized, so the three navigation
/// properties at the bottom stay out of the JSON. The two unique indexes mean no two rows may share
/// a BarCode or share a UserCode.
/// </summary>
[Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
[FreeSql.DataAnnotations.Index("uk_BarCode", nameof(ProductsBase.BarCode), true)]
[FreeSql.DataAnnotations.Index("uk_UserCode", nameof(ProductsBase.UserCode), true)]
[FreeSql.DataAnnotations.Table(Name = nameof(Products), DisableSyncStructure = true)]
public class ProductsBase : DataTableBase
{
    /// <summary>
    /// Database identity value, so it is generated on insert. It is excluded from the generated
    /// columns so users never edit it.
    /// </summary>
    private int _ProductID;

    [BootstrapBlazor.Components.AutoGenerateColumn(Ignore = true)]
    [System.ComponentModel.DisplayName("ID")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(IsIdentity = true, Position = 0)]
    public int ProductID { get => _ProductID; set
        {
            // Returning early on an equal value keeps subscribers from getting a notification when
            // nothing changed.
            if (_ProductID == value) return;
            _ProductID = value;
            OnPropertyChanged(nameof(ProductID));
        }
    }


    private string? userCode;
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 3)]
    [System.ComponentModel.DataAnnotations.Required(ErrorMessage = "{0}不能为空")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(StringLength = 128, Position = 1)]
    [System.ComponentModel.DisplayName("编号")]
    public string? UserCode
    {
        get => userCode; set
        {
            // The two extra notifications run only when SetProperty reports a change. BarCode is
            // included because its getter can return userCode. PhotoUrl is included because its
            // path is built from UserCode.
            if (this.SetProperty(ref userCode, value))
            {
                OnPropertyChanged(nameof(BarCode));

                OnPropertyChanged(nameof(PhotoUrl));
            }
        }
    }

    private string? barCode;
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 4)]
    [System.ComponentModel.DataAnnotations.Required(ErrorMessage = "{0}不能为空")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(StringLength = 128, Position = 2)]
    [System.ComponentModel.DisplayName("条码")]
    public string? BarCode
    {
        // A null, empty or whitespace barcode reads as the user code. For example, with barCode "
        // " and userCode "A100", BarCode returns "A100". SetProperty compares against the raw
        // field, not this fallback.
        get => string.IsNullOrWhiteSpace(barCode) ? userCode : barCode; 
        set
        {
            if (this.SetProperty(ref barCode, value))
            { }
        }
    }

    private string? productName;
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 5, Width = 150, TextEllipsis = true, ShowTips = true)]
    [System.ComponentModel.DataAnnotations.Required(ErrorMessage = "商品{0}不能为空")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column( Position = 3)]
    [System.ComponentModel.DisplayName("名称")]
    public string? ProductName
    {
        get => productName; set
        {
            if (this.SetProperty(ref productName, value))
            { }
        }
    }

    /// <summary>
    /// These defaults hold for a newly constructed object before anything is loaded into it. Tax
    /// starts at 0.21, and Discount, the prices and the stock start at zero.
    /// </summary>
    private decimal? pricePurchase = 0;
    private decimal unitPrice = 0;
    /// <summary>
    /// Backing field for UnitPrice2.
    /// </summary>
    private decimal? UnitPrice21 = 0;
    private float tax = 0.21f;
    private int discount = 0;
    private double? unitsInStock = 0;

    [Newtonsoft.Json.JsonProperty]
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 6, Visible = false, FormatString = "N2", Align = BootstrapBlazor.Components.Alignment.Right)]
    [FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)", Position = 6)]
    [System.ComponentModel.DisplayName("进价")]
    public decimal? PricePurchase { get => pricePurchase; set { if (this.SetProperty(ref pricePurchase, value)) { } } }

    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 7, FormatString = "N2", Step = "0.01", Align = BootstrapBlazor.Components.Alignment.Right)]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)", Position = 7)]
    [System.ComponentModel.DisplayName("售价")]
    public decimal UnitPrice { get => unitPrice; set { if (this.SetProperty(ref unitPrice, value)) { } } }

    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 8, Visible = false, FormatString = "N2", Align = BootstrapBlazor.Components.Alignment.Right)]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)", Position = 8)]
    [System.ComponentModel.DisplayName("售价2")]
    public decimal? UnitPrice2 { get => UnitPrice21; set { if (UnitPrice21 == value) return; UnitPrice21 = value;  OnPropertyChanged(nameof(this.UnitPrice2)); } }

    /// <summary>
    /// Validation accepts a fraction from 0 to 1, so the default 0.21 passes and 21 fails.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 15, FormatString = "N2", Align = BootstrapBlazor.Components.Alignment.Center)]
    [System.ComponentModel.DataAnnotations.Range(0, 1, ErrorMessage = "{0}范围 (0.00 - 1.00)")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(Position = 15)]
    [System.ComponentModel.DisplayName("税率")]
    public float Tax { get => tax; set { if (this.SetProperty(ref tax, value)) { } } }

    /// <summary>
    /// Discount is validated as a whole number from 0 to 100, unlike Tax, which is a 0 to 1
    /// fraction.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 16, FormatString = "N2", Step = "1", Align = BootstrapBlazor.Components.Alignment.Center)]
    [System.ComponentModel.DataAnnotations.Range(typeof(int), "0", "100", ErrorMessage = "{0}范围 (0-100).")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(Position = 16)]
    [System.ComponentModel.DisplayName("折扣")]
    public int Discount { get => discount; set { if (this.SetProperty(ref discount, value)) { } } }

    /// <summary>
    /// N0 shows stock as a whole number even though the step allows hundredths.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Order = 17, FormatString = "N0", Align = BootstrapBlazor.Components.Alignment.Center, Step = "0.01")]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(Position = 17)]
    [System.ComponentModel.DisplayName("库存")]
    public double? UnitsInStock { get => unitsInStock; set { if (unitsInStock == value) return; if (this.SetProperty(ref unitsInStock, value)) { OnPropertyChanged("Unit2"); OnPropertyChanged("Unit3"); } } }


    /// <summary>
    /// The nullable enum is stored as an int column through MapType, and null stays distinct from
    /// every enum member.
    /// </summary>
    private 商品状态? _商品状态;
    [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false, Order = 15)]
    [Newtonsoft.Json.JsonProperty]
    [System.ComponentModel.DisplayName("状态")]
    [FreeSql.DataAnnotations.Column(MapType =typeof(int))]
    public 商品状态? MarketingNO { get => _商品状态; set { if (_商品状态 == value) return; _商品状态 = value; OnPropertyChanged(nameof(MarketingNO)); } }

    /// <summary>
    /// Not a database column, and read-only in add and edit forms.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 2)]
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(IsIgnore = true)]
    [System.ComponentModel.DisplayName("图片")]
    public string PhotoUrl { get => $"Product/{ this.UserCode  }.jpg"; set { if (PhotoUrl == value) return; OnPropertyChanged(nameof(PhotoUrl)); } }

    /// <summary>
    /// Hidden from the generated table by default, and cut off with a tooltip when shown.
    /// </summary>
    private string? productName2;
    [BootstrapBlazor.Components.AutoGenerateColumn(TextEllipsis = true, ShowTips = true, Visible = false)]
    [Newtonsoft.Json.JsonProperty]
    [System.ComponentModel.DisplayName("名称2")]
    public string? ProductName2
    {
        get => productName2; set
        {
            if (this.SetProperty(ref productName2, value))
            { }
        }
    }

    /// <summary>
    /// Backing field for OptionS2.
    /// </summary>
    private string? OptionS21;
    [BootstrapBlazor.Components.AutoGenerateColumn( Visible = false)]
    [Newtonsoft.Json.JsonProperty]
    [System.ComponentModel.DisplayName("排序")]
    public string? OptionS2 { get => OptionS21; set { if (OptionS21 == value) return; OptionS21 = value; OnPropertyChanged(nameof(OptionS2)); } }

    private ProductsImport2? ProductsImports1;
    private ProductsImportRes? ProductsResImports1;
    private ProductsReplace? ProductsReplaces1;

    /// <summary>
    /// FreeSql navigation joined through this row's BarCode. It is excluded from generated columns
    /// and from opt-in JSON.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Ignore = true)]
    [FreeSql.DataAnnotations.Navigate(nameof(BarCode))]
    public virtual ProductsImport2? ProductsImports { get => ProductsImports1; set { if (Equals(ProductsImports1, value)) return; ProductsImports1 = value; OnPropertyChanged(nameof(ProductsImports)); } }

    [BootstrapBlazor.Components.AutoGenerateColumn(Ignore = true)]
    [FreeSql.DataAnnotations.Navigate(nameof(BarCode))]
    public virtual ProductsImportRes? ProductsResImports { get => ProductsResImports1; set { if (Equals(ProductsResImports1, value)) return; ProductsResImports1 = value; OnPropertyChanged(nameof(ProductsResImports)); } }

    /// <summary>
    /// Unlike the two navigations above, this one is joined through ProductID rather than BarCode.
    /// </summary>
    [BootstrapBlazor.Components.AutoGenerateColumn(Ignore = true)]
    [FreeSql.DataAnnotations.Navigate(nameof(ProductID))]
    public virtual ProductsReplace? ProductsReplaces { get => ProductsReplaces1; set { if (Equals(ProductsReplaces1, value)) return; ProductsReplaces1 = value; OnPropertyChanged(nameof(ProductsReplaces)); } }
}


/// <summary>
/// Same Products table as the base class, with extra mapped columns that the base DTO leaves out.
/// </summary>
[FreeSql.DataAnnotations.Table(Name = nameof(Products), DisableSyncStructure = true)]
public class ProductsBaseImport : ProductsBase
{
    private int quantityPerUnit = 1;
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(Position = 4)]
    [System.ComponentModel.DisplayName("小包")]
    public int QuantityPerUnit { get => quantityPerUnit == 0 ? 1 : quantityPerUnit; set { if (this.SetProperty(ref quantityPerUnit, value)) { } } }


    private int quantityPerUnit2nd = 1;
    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(Position = 5)]
    [System.ComponentModel.DisplayName("大包")]
    public int QuantityPerUnit2nd { get => quantityPerUnit2nd == 0 ? 1 : quantityPerUnit2nd; set { if (this.SetProperty(ref quantityPerUnit2nd, value)) { } } }

    private string? OptionS11;
    [Newtonsoft.Json.JsonProperty]
    [System.ComponentModel.DisplayName("APP多规格")]
    public string? OptionS1 { get => OptionS11; set { if (OptionS11 == value) return; OptionS11 = value; OnPropertyChanged(nameof(OptionS1)); } }

    /// <summary>
    /// The backing fields for this property and CategoryID are declared further down and start at
    /// 0, not null.
    /// </summary>
    [Newtonsoft.Json.JsonProperty]
    public int? SupplierID { get => SupplierID1; set { if(Equals(SupplierID1, value))return; SupplierID1 = value;OnPropertyChanged(nameof(SupplierID)); } }

    [Newtonsoft.Json.JsonProperty]
    public int? CategoryID { get => CategoryID1; set { if(Equals(CategoryID1, value)) return; CategoryID1 = value;OnPropertyChanged(nameof(CategoryID)); } }

    private int? SupplierID1=0;
    private int? CategoryID1=0;
    /// <summary>
    /// Each new instance, including one about to be filled from the database or from JSON, starts
    /// with the local current date formatted as year-month-day. Loaded data then overwrites it.
    /// </summary>
    private string? ProductName31 = System.DateTime.Now.ToString("yyyy-MM-dd");

    [Newtonsoft.Json.JsonProperty]
    [FreeSql.DataAnnotations.Column(Position = 22)]
    [System.ComponentModel.DisplayName("编辑日期")]
    public string? ProductName3 { get => ProductName31; set { if (ProductName31 == value) return; ProductName31 = value; OnPropertyChanged(nameof(ProductName3)); } }
}
