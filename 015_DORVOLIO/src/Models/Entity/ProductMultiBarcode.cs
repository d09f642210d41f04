/*
 * Defines an extra barcode record for a product, mapped to a table by FreeSql, shown in
 * BootstrapBlazor tables and serialized with Newtonsoft.Json. It also adds a helper that writes
 * any object as indented JSON and leaves out null members. Each settable property keeps a backing
 * field and calls OnPropertyChanged only when the new value differs. The supplier and product
 * navigation objects are linked through SupplierID and ProductID. The supplier and product name
 * columns are computed from those objects, so assigning a navigation object also raises a change
 * for its derived name.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Entity
{
    internal static class ObjectExtensions
    {
        internal static string ObjectToJsonIndented(this object obj)
        {
            // Because null members are dropped, an object whose PricePurchase is null has no
            // PricePurchase key in the output rather than a null entry.
            return JsonConvert.SerializeObject(obj, setting2);
        }

        /// <summary>
        /// This one settings instance is shared by every call; the static initializer runs before
        /// the first use of the class.
        /// </summary>
        private static JsonSerializerSettings setting2 = new() { NullValueHandling = NullValueHandling.Ignore, Formatting = Formatting.Indented };
    }
    /// <summary>
    /// 多条码
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class ProductMultiBarcode : DataTableBase
    {
        private int id;
        private int? productID;
        private string barCode;
        private string userCode;
        /// <summary>
        /// Each new instance is stamped with the local time at which it was constructed.
        /// </summary>
        private DateTime modifyDate = DateTime.Now;
        private int quantity = 1;
        private decimal? pricePurchase;
        private decimal? price;
        /// <summary>
        /// A new record starts with supplier 0, not null.
        /// </summary>
        private int? supplierID = 0;
        private SuppliersNameOnly? suppliers;
        private ProductsNamePrice? productsNamePrices;

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIdentity = true)]  // 明确标识自增主键
        public int ID
        {
            get => id;
            set
            {
                if (id == value) return;
                id = value;
                OnPropertyChanged(nameof(ID));
            }
        }
        /// <summary>
        /// 商品ID
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("商品ID")]
        public int? ProductID
        {
            get => productID;
            set
            {
                if (productID == value) return;
                productID = value;
                OnPropertyChanged(nameof(ProductID));
            }
        }

        /// <summary>
        /// 名称
        /// </summary>
        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("名称")]
        public string ProductName
        {
            // Reads the name from the loaded product, and gives an empty string when no product is
            // loaded.
            get => ProductsNamePrices?.ProductName ?? "";
            set
            {
                if (string.Equals(ProductName, value, StringComparison.Ordinal)) return;
                OnPropertyChanged(nameof(ProductName));
            }
        }
        /// <summary>
        /// 条码
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("条码")]
        public string BarCode
        {
            get => barCode;
            set
            {
                if (string.Equals(barCode, value, StringComparison.Ordinal)) return;
                barCode = value;
                OnPropertyChanged(nameof(BarCode));
            }
        }
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("编号")]
        [Column(StringLength = 128)]
        public string UserCode
        {
            get => userCode;
            set
            {
                if (string.Equals(userCode, value, StringComparison.Ordinal)) return;
                userCode = value;
                OnPropertyChanged(nameof(UserCode));
            }
        }
        [DisplayName("编辑日期")]
        [JsonProperty]
        public DateTime ModifyDate
        {
            get => modifyDate;
            set
            {
                // DateTime.Equals compares ticks only, so two values that differ only in Kind
                // count as equal and raise no notification.
                if (DateTime.Equals(modifyDate, value)) return;
                modifyDate = value;
                OnPropertyChanged(nameof(ModifyDate));
            }
        }
        [DisplayName("数量")]
        [JsonProperty]
        public int Quantity
        {
            get => quantity;
            set
            {
                if (quantity == value) return;
                quantity = value;
                OnPropertyChanged(nameof(Quantity));
            }
        }
        /// <summary>
        /// 进价
        /// </summary>
        [DisplayName("进价")]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal? PricePurchase
        {
            get => pricePurchase;
            set
            {
                if (pricePurchase == value) return;
                pricePurchase = value;
                OnPropertyChanged(nameof(PricePurchase));
            }
        }
        /// <summary>
        /// 卖价
        /// </summary>
        [DisplayName("卖价")]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal? Price
        {
            get => price;
            set
            {
                if (price == value) return;
                price = value;
                OnPropertyChanged(nameof(Price));
            }
        }
        /// <summary>
        /// 供应商名称
        /// </summary>
        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("供应商")]
        public string CompanyName { get => Suppliers?.CompanyName ?? ""; }

        /// <summary>
        /// 供应商ID
        /// </summary>
        [DisplayName("供应商ID")]
        [JsonProperty]
        public int? SupplierID
        {
            get => supplierID;
            set
            {
                if (supplierID == value) return;
                supplierID = value;
                OnPropertyChanged(nameof(SupplierID));
            }
        }
        /// <summary>
        /// 供应商
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [DisplayName("供应商")]
        [Navigate(nameof(SupplierID))]
        public virtual SuppliersNameOnly? Suppliers
        {
            get => suppliers;
            set
            {
                if (Equals(suppliers, value)) return;
                suppliers = value;
                // CompanyName has no setter of its own, so a change is raised here to make views
                // bound to it refresh.
                OnPropertyChanged(nameof(CompanyName));
                OnPropertyChanged(nameof(Suppliers));
            }
        }
        /// <summary>
        /// 商品
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        [DisplayName("商品")]
        public virtual ProductsNamePrice? ProductsNamePrices
        {
            get => productsNamePrices;
            set
            {
                if (Equals(productsNamePrices, value)) return;
                productsNamePrices = value;
                // ProductName is derived from this object, so it is notified before the navigation
                // property itself.
                OnPropertyChanged(nameof(ProductName));
                OnPropertyChanged(nameof(ProductsNamePrices));
            }
        }

    }
}
