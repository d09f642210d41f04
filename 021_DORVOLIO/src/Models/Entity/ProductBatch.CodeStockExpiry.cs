using System;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// A batch of a product (007 Form商品批次管理): its code, stock, expiry, purchase price and supplier; hidden
    /// batches stay in the table (Hide). BarCode and ProductName are read from the product (ProductsNamePrices).
    /// </summary>
    public partial class ProductBatch
    {
        [JsonProperty]
        public string BatchCode { get; set; }
        [JsonProperty]
        public int Quantity { get; set; }
        [JsonProperty]
        public DateTime? ExpiryDate { get; set; }
        /// <summary>The days before ExpiryDate from which the batch counts as expiring.</summary>
        [JsonProperty]
        public int ExpiryDays { get; set; }
        [JsonProperty]
        public decimal? PricePurchase { get; set; }
        [JsonProperty]
        public string SupplierName { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public bool Hide { get; set; }
        [JsonProperty]
        public DateTime? AddDate { get; set; } = DateTime.Now;
        [JsonProperty]
        public DateTime? LastDate { get; set; }
        [JsonProperty]
        public DateTime? ModifyDate { get; set; }

        [Navigate(nameof(ProductID))]
        public virtual ProductsNamePrice ProductsNamePrices { get; set; }

        [Column(IsIgnore = true)]
        public string BarCode => ProductsNamePrices?.BarCode;
        [Column(IsIgnore = true)]
        public string ProductName => ProductsNamePrices?.ProductName;

        public ProductBatch Clone() => (ProductBatch)MemberwiseClone();
    }
}
