/*
 * Holds an ordered item's code, name, quantity, prices, remarks and print grouping for data
 * binding and storage. Each property pairs a backing field with a setter that returns early when
 * the value is unchanged and otherwise stores it and raises OnPropertyChanged with the property's
 * name. FreeSql Column attributes set database types and keep some values out of the table,
 * BootstrapBlazor AutoGenerateColumn attributes shape generated columns, and PhotoUrl is derived
 * from UserCode rather than stored.
 */
using BootstrapBlazor.Components;
using System.ComponentModel;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto;
/// <summary>
/// Each setter's equality guard means assigning the current value raises no notification; for the
/// nullable decimals and ints the lifted == treats two nulls as equal, so writing null over null is
/// silent too.
/// </summary>
public class ResOrdersDto : DataTableBase
{
    private int id;
    private int productID;
    private string userCode;
    private string productName;
    private decimal? quantity;
    private decimal unitPrice;
    private decimal priceAdd;
    private decimal? prnQty;
    private string remark;
    private string remarkCache;
    private string pRemark;
    private string action;
    private int? printGroup;
    private string picture;
    private bool isFinish;
    private bool isReadOnly;

    [AutoGenerateColumn(Visible = false)]
    public int ID { get => id; set { if (id == value) return; id = value; OnPropertyChanged(nameof(ID)); } }

    [DisplayName("ID"), AutoGenerateColumn(Visible = false)]
    public int ProductID { get => productID; set { if (productID == value) return; productID = value; OnPropertyChanged(nameof(ProductID)); } }

    /// <summary>
    /// The PhotoUrl notification is raised first because PhotoUrl's getter is built from UserCode:
    /// changing UserCode from A1 to B2 makes PhotoUrl read Product/B2.jpg, and anything bound to
    /// the picture must refresh.
    /// </summary>
    [JsonProperty, Column(StringLength = 128), DisplayName("菜号")]
    public string UserCode { get => userCode; set { if (userCode == value) return; userCode = value; OnPropertyChanged(nameof(PhotoUrl)); OnPropertyChanged(nameof(UserCode)); } }

    [JsonProperty, Column(StringLength = 128), DisplayName("菜品"), AutoGenerateColumn(TextWrap = true)]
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

    [JsonProperty, Column(DbType = "decimal(19,4)"), DisplayName("附加价"), AutoGenerateColumn(Visible = false)]
    public decimal PriceAdd { get => priceAdd; set { if (priceAdd == value) return; priceAdd = value; OnPropertyChanged(nameof(PriceAdd)); } }


    [JsonProperty, Column(DbType = "numeric(18,2)"), DisplayName("厨单数量")]
    public decimal? PrnQty { get => prnQty; set { if (prnQty == value) return; prnQty = value; OnPropertyChanged(nameof(PrnQty)); } }

    /// <summary>
    /// 备注
    /// </summary>
    [JsonProperty, Column(StringLength = -1), DisplayName("备注")]
    public string Remark { get => remark; set { if (remark == value) return; remark = value; OnPropertyChanged(nameof(Remark)); } }

    /// <summary>
    /// 备注缓存
    /// </summary>
    [JsonProperty, Column(IsIgnore = true)]
    public string RemarkCache { get => remarkCache; set { if (remarkCache == value) return; remarkCache = value; OnPropertyChanged(nameof(RemarkCache)); } }

    /// <summary>
    /// StringLength -1 gives an unbounded text column, as for Remark, whereas RemarkCache is left
    /// out of the table and exists only in the object and its JSON.
    /// </summary>
    [JsonProperty, Column(StringLength = -1), DisplayName("商品备注")]
    public string PRemark { get => pRemark; set { if (pRemark == value) return; pRemark = value; OnPropertyChanged(nameof(PRemark)); } }
    [JsonProperty, Column(StringLength = 300), AutoGenerateColumn(Visible = false)]
    public string Action { get => action; set { if (action == value) return; action = value; OnPropertyChanged(nameof(Action)); } }

    /// <summary>
    /// 打印分组
    /// </summary>
    [DisplayName("打印分组")]
    public int? PrintGroup { get => printGroup; set { if (printGroup == value) return; printGroup = value; OnPropertyChanged(nameof(PrintGroup)); } }

    /// <summary>
    /// The getter recomputes the path on every read, so the setter keeps nothing; it only raises a
    /// notification when given a value other than the computed path. A null UserCode yields
    /// Product/.jpg, since concatenating null adds nothing.
    /// </summary>
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 2)]
    [JsonProperty, Column(IsIgnore = true), DisplayName("图片")]
    public string PhotoUrl { get => "Product/" + this.UserCode + ".jpg"; set { if (PhotoUrl == value) return; OnPropertyChanged(nameof(PhotoUrl)); } }

    [JsonProperty]
    public string Picture { get => picture; set { if (picture == value) return; picture = value; OnPropertyChanged(nameof(Picture)); } }

    /// <summary>
    /// IsFinish and IsReadOnly are excluded from the table but still serialized, so their values
    /// travel with the object, not with saved rows.
    /// </summary>
    [JsonProperty, Column(IsIgnore = true)]
    public bool IsFinish { get => isFinish; set { if (isFinish == value) return; isFinish = value; OnPropertyChanged(nameof(IsFinish)); } }
    [JsonProperty, Column(IsIgnore = true)]
    public bool IsReadOnly
    {
        get => isReadOnly; set
        {
            if (isReadOnly == value) return; isReadOnly = value; OnPropertyChanged(nameof(IsReadOnly));
        }
    }

    /// <summary>
    /// Auto-property with no change notification; FreeSql stores the enum as a nullable int, and
    /// its generated column is hidden and shown as a popover.
    /// </summary>
    [JsonProperty, Column(MapType = typeof(int?)), AutoGenerateColumn(Order = 15, Visible = false, IsPopover = true), DisplayName("类型")]
    public CategoryType? CategoryType { get; set; }
}
