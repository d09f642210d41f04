/*
 * Holds one product row for import and grid editing: identifiers, names, prices, pack sizes, tax,
 * stock, category and discount dates. Every setter returns early when the new value equals the
 * current one, so an unchanged assignment raises no notification. Otherwise a setter either stores
 * through SetProperty or writes the backing field and calls OnPropertyChanged. Two getters derive
 * their results: BarCode falls back to UserCode, and the two pack sizes turn a stored 0 into 1.
 * FreeSql Column attributes fix the table layout, BootstrapBlazor attributes shape the generated
 * grid, and the validation attributes declare the allowed ranges.
 */
using BootstrapBlazor.Components;

using FreeSql.DataAnnotations;

using Newtonsoft.Json;

using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models
{
    /// <summary>
    /// Turns on filtering, sorting, text wrapping and searching for the columns BootstrapBlazor
    /// generates from this class.
    /// </summary>
    [AutoGenerateClass(Filterable = true, Sortable = true, TextWrap = true,Searchable =true)]
    public class ProductsImport2 : Dto.DataTableBase
    {
        #region DORVOLIO

        /// <summary>
        /// ID
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [DisplayName("ID")]
        [JsonProperty]
        [Column(IsIdentity = true, Position = 0)]
        public int ProductID
        {
            // ProductID is marked as the identity column, so the database assigns it on insert.
            // Ignore keeps it out of the generated grid.
            get => field;
            set
            {
                // Assigning the same id again returns here, before any change notification is
                // raised.
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.ProductID);
            }
        }
        /// <summary>
        /// 唯一标识
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [DisplayName("UUID")]
        [JsonProperty]
        [Column(StringLength = 450)]
        public Guid? UUID
        {
            // Nullable Guid that stays null unless assigned.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.UUID);
            }
        }
        /// <summary>
        /// The BarCode getter reads this field directly as its fallback.
        /// </summary>
        private string? userCode;
        /// <summary>
        /// Position numbers set the FreeSql column order apart from declaration order: ProductID 0,
        /// UserCode 1, BarCode 2, ProductName 3, pack sizes 4 and 5, prices 6 to 8, Tax 15,
        /// Discount 16, UnitsInStock 17. The {0} in the Required message is replaced by the display
        /// name.
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [Column(StringLength = 128, Position = 1)]
        [DisplayName("编号")]
        public string? UserCode
        {
            get => userCode;
            set
            {
                if (userCode == value) return;
                this.SetProperty(ref userCode, value, nameof(UserCode), null, false);
                // BarCode is announced here as well because its getter falls back to userCode.
                // With barCode blank, changing UserCode from "A1" to "A2" also changes what
                // BarCode returns from "A1" to "A2".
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
            // A null, empty or whitespace-only barCode yields userCode, so barCode "  " with
            // userCode "1001" reads as "1001". Required on BarCode therefore passes whenever
            // UserCode is filled.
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
        /// <summary>
        /// Nullable, so an unknown purchase price stays null rather than 0.
        /// </summary>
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
        /// Non-nullable, unlike PricePurchase, so an unset sale price reads as 0.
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
        /// Range declares 0 to 100 for validators only. The setter stores any int, so an
        /// out-of-range value is caught only where validation runs.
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
        /// 顶层类别
        /// </summary>
        [JsonProperty]
        [DisplayName("顶层类别")]
        public string? CategoryTopName
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.CategoryTopName);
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

        /// <summary>
        /// APP多规格
        /// </summary>
        [JsonProperty]
        [DisplayName("APP多规格")]
        public string? OptionS1
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.OptionS1);
            }
        }
        private int quantityPerUnit = 1;
        /// <summary>
        /// 小包装数量/箱装数
        /// </summary>
        [JsonProperty]
        [Column(Position = 4)]
        [DisplayName("小包")]
        public int QuantityPerUnit
        {
            // A stored 0 reads as 1: setting 0 leaves the field at 0, but every read returns 1.
            // Negative values pass through unchanged. The setter compares against the raw field,
            // so assigning 0 while the field already holds 0 is skipped even though the getter
            // shows 1.
            get => quantityPerUnit == 0 ? 1 : quantityPerUnit;
            set
            {
                if (quantityPerUnit == value) return;
                this.SetProperty(ref quantityPerUnit, value, nameof(QuantityPerUnit), null, false);
            }
        }
        private int quantityPerUnit2nd = 1;
        /// <summary>
        /// 大包装数量
        /// </summary>
        [JsonProperty]
        [Column(Position = 5)]
        [DisplayName("大包")]
        public int QuantityPerUnit2nd
        {
            // The larger pack count follows the same zero-to-one rule as QuantityPerUnit: 0 reads
            // as 1 and 12 reads as 12.
            get => quantityPerUnit2nd == 0 ? 1 : quantityPerUnit2nd;
            set
            {
                if (quantityPerUnit2nd == value) return;
                this.SetProperty(ref quantityPerUnit2nd, value, nameof(QuantityPerUnit2nd), null, false);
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
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)", Position = 8)]
        [DisplayName("售价2")]
        public decimal? UnitPrice2
        {
            // The initializer after the property body starts this price at 0 rather than null.
            // Visible = false hides the column by default.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.UnitPrice2);
            }
        } = 0;
        /// <summary>
        /// Defaults to 0.21, and the Range check requires a value from 0 to 1. A rate is therefore
        /// stored as a fraction, for example 0.21 rather than 21.
        /// </summary>
        private float tax = 0.21f;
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
        /// 供应商
        /// </summary>
        [JsonProperty]
        [DisplayName("供应商")]
        public string? Supplier
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.Supplier);
            }
        }
        /// <summary>
        /// 存放位置
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("存放位置")]
        [Column(StringLength = 100)]
        public string? StorageLocation
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.StorageLocation);
            }
        }

        /// <summary>
        /// 折扣开始
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("折扣开始")]
        public DateTime? DtoStartDate
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.DtoStartDate);
            }
        }
        /// <summary>
        /// 折扣结束
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("折扣结束")]
        public DateTime? DtoExipDate
        {
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.DtoExipDate);
            }
        }
        /// <summary>
        /// 过期日
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("过期日")]

        public DateTime? ExpirationDate
        {
            // Nullable and hidden by default. The getter has no extra logic, so it returns exactly
            // what was stored.
            get => field; set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.ExpirationDate);
            }
        }

        #endregion DORVOLIO

    }

}
