/*
 * Holds a menu product's code, names, three prices, category, colours, sort keys, remarks and
 * allergen data for data binding and storage. It uses the same pattern of backing fields whose
 * setters skip unchanged values and otherwise raise OnPropertyChanged. FreeSql attributes make
 * ProductID the auto-increment key placed first, set numeric types for the prices, and keep
 * PriceAdd, PhotoUrl and AllergenIcons out of the table. PhotoUrl is computed from UserCode, so
 * UserCode's setter announces both changes.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.Collections.Generic;
using System.ComponentModel;

namespace DORVOLIO.Models.Dto;
public class ResOrdersMenu : DataTableBase
{
    private int productID;
    private string userCode;
    private string productName;
    private decimal? quantity;
    private decimal unitPrice;
    private decimal priceAdd;
    private decimal unitPrice2;
    private decimal unitPrice3;
    /// <summary>
    /// Starts at 0 rather than null, so a new instance reports category 0 until one is assigned;
    /// only an explicit null assignment makes it null.
    /// </summary>
    private int? categoryID = 0;
    private string categoryName;
    private string categorySort;
    private string color;
    private string foreColor;
    private string sort;
    private string productName2;
    private string picture;
    private string remark;
    private int? printGroup;
    private string pRemark;

    /// <summary>
    /// IsIdentity lets the database assign the key, and Position 0 places this column first when
    /// FreeSql builds the table.
    /// </summary>
    [DisplayName("ID"), JsonProperty, Column(IsIdentity = true,Position =0)]
    public int ProductID { get => productID; set { if (productID == value) return; productID = value; OnPropertyChanged(nameof(ProductID)); } }

    /// <summary>
    /// PhotoUrl is notified first because its getter depends on UserCode; setting UserCode to C7
    /// makes PhotoUrl read Product/C7.jpg.
    /// </summary>
    [JsonProperty, Column(StringLength = 128), DisplayName("菜号")]
    public string UserCode { get => userCode; set { if (userCode == value) return; userCode = value; OnPropertyChanged(nameof(PhotoUrl)); OnPropertyChanged(nameof(UserCode)); } }

    [JsonProperty, Column(StringLength = 128), DisplayName("菜品")]
    public string ProductName { get => productName; set { if (productName == value) return; productName = value; OnPropertyChanged(nameof(ProductName)); } }

    /// <summary>
    /// 数量
    /// </summary>
    [JsonProperty, Column(DbType = "numeric(18,2)"), DisplayName("数量"), AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center)]
    public decimal? Quantity { get => quantity; set { if (quantity == value) return; quantity = value; OnPropertyChanged(nameof(Quantity)); } }

    /// <summary>
    /// 单价
    /// </summary>
    [JsonProperty, Column(DbType = "decimal(19,4)"), DisplayName("单价"), AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    public decimal UnitPrice { get => unitPrice; set { if (unitPrice == value) return; unitPrice = value; OnPropertyChanged(nameof(UnitPrice)); } }

    /// <summary>
    /// Unlike PriceAdd in ResOrdersDto, this one is neither stored in the table nor given a
    /// generated column, so it lives only in the object and its JSON.
    /// </summary>
    [JsonProperty, Column(IsIgnore = true), DisplayName("附加价"), AutoGenerateColumn(Ignore =true)]
    public decimal PriceAdd { get => priceAdd; set { if (priceAdd == value) return; priceAdd = value; OnPropertyChanged(nameof(PriceAdd)); } }

    /// <summary>
    /// UnitPrice2 and UnitPrice3 share UnitPrice's decimal(19,4) storage and two-decimal,
    /// right-aligned display; 12.3456 is kept in full but shown as 12.35.
    /// </summary>
    [JsonProperty, Column(DbType = "decimal(19,4)"), DisplayName("单价2"), AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    public decimal UnitPrice2 { get => unitPrice2; set { if (unitPrice2 == value) return; unitPrice2 = value; OnPropertyChanged(nameof(UnitPrice2)); } }

    [JsonProperty, Column(DbType = "decimal(19,4)"), DisplayName("单价3"), AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    public decimal UnitPrice3 { get => unitPrice3; set { if (unitPrice3 == value) return; unitPrice3 = value; OnPropertyChanged(nameof(UnitPrice3)); } }

    /// <summary>
    /// 类别ID
    /// </summary>
    [JsonProperty, AutoGenerateColumn(LookupServiceKey = "类别列表",  ShowSearchWhenSelect = true)]
    public int? CategoryID { get => categoryID; set { if (categoryID == value) return; categoryID = value; OnPropertyChanged(nameof(CategoryID)); } }

    /// <summary>
    /// 类别名称
    /// </summary>
    [DisplayName("类别"), JsonProperty]
    public string CategoryName { get => categoryName; set { if (categoryName == value) return; categoryName = value; OnPropertyChanged(nameof(CategoryName)); } }

    /// <summary>
    /// 类别序号
    /// </summary>
    [DisplayName("类别序号"), JsonProperty]
    public string CategorySort { get => categorySort; set { if (categorySort == value) return; categorySort = value; OnPropertyChanged(nameof(CategorySort)); } }

    /// <summary>
    /// 背景颜色
    /// </summary>
    [JsonProperty, Column(StringLength = 128), DisplayName("背景颜色")]
    public string Color { get => color; set { if (color == value) return; color = value; OnPropertyChanged(nameof(Color)); } }

    /// <summary>
    /// 文字颜色
    /// </summary>
    [JsonProperty, Column(StringLength = 128), DisplayName("文字颜色")]
    public string ForeColor { get => foreColor; set { if (foreColor == value) return; foreColor = value; OnPropertyChanged(nameof(ForeColor)); } }

    /// <summary>
    /// 序号
    /// </summary>
    [DisplayName("序号"), JsonProperty]
    public string Sort { get => sort; set { if (sort == value) return; sort = value; OnPropertyChanged(nameof(Sort)); } }

    /// <summary>
    /// 名称2
    /// </summary>
    [DisplayName("名称2"), JsonProperty]
    public string ProductName2 { get => productName2; set { if (productName2 == value) return; productName2 = value; OnPropertyChanged(nameof(ProductName2)); } }

    /// <summary>
    /// Unbounded text column, kept apart from PhotoUrl, which is never stored.
    /// </summary>
    [JsonProperty, Column(StringLength = -1)]
    public string Picture { get => picture; set { if (picture == value) return; picture = value; OnPropertyChanged(nameof(Picture)); } }

    /// <summary>
    /// The getter rebuilds the path from UserCode on every read, so the setter keeps nothing and
    /// only raises a notification when given a value other than the computed path; reads afterwards
    /// still return that path. A null UserCode gives Product/.jpg.
    /// </summary>
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 2)]
    [JsonProperty, Column(IsIgnore = true), DisplayName("图片")]
    public string PhotoUrl { get => "Product/" + this.UserCode + ".jpg"; set { if (PhotoUrl == value) return; OnPropertyChanged(nameof(this.PhotoUrl)); } }


    /// <summary>
    /// 备注
    /// </summary>
    [JsonProperty, Column(StringLength = -1), DisplayName("备注")]
    public string Remark { get => remark; set { if (remark == value) return; remark = value; OnPropertyChanged(nameof(Remark)); } }

    /// <summary>
    /// 打印分组
    /// </summary>
    [DisplayName("打印分组")]
    public int? PrintGroup { get => printGroup; set { if (printGroup == value) return; printGroup = value; OnPropertyChanged(nameof(PrintGroup)); } }

    [JsonProperty, Column(StringLength = -1), DisplayName("商品备注")]
    public string PRemark { get => pRemark; set { if (pRemark == value) return; pRemark = value; OnPropertyChanged(nameof(PRemark)); } }

    /// <summary>
    /// Auto-property without notification; stored as a nullable int and hidden from generated
    /// columns, shown as a popover.
    /// </summary>
    [JsonProperty, Column(MapType = typeof(int?)), AutoGenerateColumn(Order = 15, Visible = false, IsPopover = true), DisplayName("类型")]
    public CategoryType? CategoryType { get; set; }

    /// <summary>
    /// No attributes are set here, so no length, database type or display name is given for this
    /// text.
    /// </summary>
    private string allergensStr;
    public string AllergensStr { get => allergensStr; set { if (allergensStr == value) return; allergensStr = value; OnPropertyChanged(nameof(AllergensStr)); } }

    private List<IconSelectedItem>? allergenIcons;
    /// <summary>
    /// Excluded from the table but serialized. The setter compares list references, so adding or
    /// removing items in the same list raises no notification; assign a new list to trigger one.
    /// </summary>
    [JsonProperty, Column(IsIgnore = true), DisplayName("过敏原")]
    public List<IconSelectedItem>? AllergenIcons { get => allergenIcons; set { if (allergenIcons == value) return; allergenIcons = value; OnPropertyChanged(nameof(AllergenIcons)); } }

    private int? orderDetailsID;
    public int? OrderDetailsID { get => orderDetailsID; set { if (orderDetailsID == value) return; orderDetailsID = value; OnPropertyChanged(nameof(OrderDetailsID)); } }
}
