/*
 * Holds one imported item row for grid editing: a number, a barcode, up to three names and three
 * prices, tax, a sort key and allergen text. Setters skip unchanged values; otherwise they notify
 * through SetProperty or OnPropertyChanged. BarCode falls back to UserCode when left blank. Opt-in
 * JSON serialization limits Newtonsoft.Json output to members marked JsonProperty.
 */
using BootstrapBlazor.Components;

using FreeSql.DataAnnotations;

using Newtonsoft.Json;

using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models
{
    [AutoGenerateClass(Filterable = true, Sortable = true, TextWrap = true,Searchable =true)]
     [JsonObject(MemberSerialization.OptIn)]
    public class ProductsImportRes : Dto.DataTableBase
    {
        #region DORVOLIO


        /// <summary>
        /// The BarCode getter reads this field as its fallback, which is why the UserCode setter
        /// also announces BarCode.
        /// </summary>
        private string? userCode;
        /// <summary>
        /// 菜号
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [Column(StringLength = 128, Position = 1)]
        [DisplayName("菜号")]
        public string? UserCode
        {
            // Position numbers set the FreeSql column order: UserCode 1, BarCode 2, ProductName 3,
            // PricePurchase 6, UnitPrice 7, UnitPrice2 8, UnitPrice3 9, Tax 15, Discount 16,
            // UnitsInStock 17. Gaps between the numbers are allowed.
            get => userCode;
            set
            {
                // An unchanged value returns before SetProperty, so neither UserCode nor BarCode
                // is announced.
                if (userCode == value) return;
                this.SetProperty(ref userCode, value, nameof(UserCode), null, false);
                OnPropertyChanged(cd.BarCode);
            }
        }
        private string? barCode;
        /// <summary>
        /// 商品UPC条码
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [Column(StringLength = 128, Position = 2)]
        [DisplayName("条码")]
        public string? BarCode
        {
            // A blank barCode yields userCode: with barCode null and userCode "12", BarCode reads
            // "12". Required on BarCode is therefore satisfied by UserCode alone.
            get => string.IsNullOrWhiteSpace(barCode) ? userCode : barCode;
            set
            {
                if (barCode == value) return;
                this.SetProperty(ref barCode, value, nameof(BarCode), null, false);
            }
        }
        private string? productName;
        /// <summary>
        /// 商品名称
        /// </summary>
        [Required(ErrorMessage = "商品{0}不能为空")]
        [JsonProperty]
        [Column(Position = 3)]
        [DisplayName("名称")]
        public string? ProductName
        {
            get => productName;
            set
            {
                if (productName == value) return;
                this.SetProperty(ref productName, value, nameof(ProductName), null, false);
            }
        }
        private decimal? pricePurchase;
        /// <summary>
        /// 成本价
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)", Position = 6)]
        [DisplayName("进价")]
        public decimal? PricePurchase
        {
            get => pricePurchase;
            set
            {
                if (pricePurchase == value) return;
                this.SetProperty(ref pricePurchase, value, nameof(PricePurchase), null, false);
            }
        }
        /// <summary>
        /// Non-nullable, so an unset sale price reads as 0, while an unset PricePurchase is null.
        /// </summary>
        private decimal unitPrice;
        /// <summary>
        /// 单价
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)", Position = 7)]
        [DisplayName("售价")]
        public decimal UnitPrice
        {
            get => unitPrice;
            set
            {
                if (unitPrice == value) return;
                this.SetProperty(ref unitPrice, value, nameof(UnitPrice), null, false);
            }
        }
        /// <summary>
        /// The 0 to 100 range is checked only where validation runs; the setter stores any int.
        /// </summary>
        private int discount = 0;
        /// <summary>
        /// 折扣
        /// </summary>
        [Range(typeof(int), "0", "100",
                ErrorMessage = "{0}范围 (0-100).")]
        [JsonProperty]
        [Column(Position = 16)]
        [DisplayName("折扣")]
        public int Discount
        {
            get => discount;
            set
            {
                if (discount == value) return;
                this.SetProperty(ref discount, value, nameof(Discount), null, false);
            }
        }
        /// <summary>
        /// 库存
        /// </summary>
        [JsonProperty]
        [Column(Position = 17)]
        [DisplayName("库存")]
        public int UnitsInStock
        {
            get => field; set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.UnitsInStock);
            }
        }
        /// <summary>
        /// 类别
        /// </summary>
        [JsonProperty]
        [DisplayName("类别")]
        public string? CategoryName
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.CategoryName);
            }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [JsonProperty]
        [Column(StringLength = -1)]
        [DisplayName("备注")]
        public string? Remark
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.Remark);
            }
        }
        private string? productName2;
        /// <summary>
        /// 商品名称
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("名称2")]
        public string? ProductName2
        {
            get => productName2;
            set
            {
                if (productName2 == value) return;
                this.SetProperty(ref productName2, value, nameof(ProductName2), null, false);
            }
        }
        /// <summary>
        /// 单价2
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)", Position = 8)]
        [DisplayName("售价2")]
        public decimal? UnitPrice2
        {
            // UnitPrice2 and UnitPrice3 start at 0 through their initializers rather than null.
            // Unlike ProductName2, both stay visible in the grid.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.UnitPrice2);
            }
        } = 0;
        /// <summary>
        /// 单价3
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)", Position = 9)]
        [DisplayName("售价3")]
        public decimal? UnitPrice3
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.UnitPrice3);
            }
        } = 0;
        /// <summary>
        /// Defaults to 0.1, and validation requires a value from 0 to 1, so rates are fractions:
        /// 10% is stored as 0.1.
        /// </summary>
        private float tax = 0.1f;
        /// <summary>
        /// 税率
        /// </summary>
        [Range(0d, 1d, ErrorMessage = "{0}范围 (0.00 - 1.00)")]
        [JsonProperty]
        [Column(Position = 15)]
        [DisplayName("税率")]
        public float Tax
        {
            get => tax;
            set
            {
                if (tax == value) return;
                this.SetProperty(ref tax, value, nameof(Tax), null, false);
            } 
        }
        /// <summary>
        /// 排序
        /// </summary>
        [JsonProperty]
        [AutoGenerateColumn(Width = 80)]
        [DisplayName("排序")]
        public string? Sort
        {
            // Sort is a string, so any ordering by it compares text, and "10" comes before "9".
            // Width fixes the column at 80.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.Sort);
            }
        }
        /// <summary>
        /// 过敏原
        /// </summary>
        [JsonProperty]
        [AutoGenerateColumn(Width = 80)]
        [DisplayName("过敏原")]
        public string? Allergens
        {
            // Plain free text rather than a list, shown in an 80-wide column.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.Allergens);
            }
        }
        /// <summary>
        /// 商品名称
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("名称3")]
        public string? ProductName3
        {
            // This third name is hidden from the grid by default. It has no Column attribute, so
            // FreeSql maps it with its default settings.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.ProductName3);
            }
        }
        #endregion DORVOLIO

    }
}
