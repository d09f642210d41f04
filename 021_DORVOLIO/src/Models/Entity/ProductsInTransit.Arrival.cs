using System;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// A quantity of a product on its way (007 Form商品在途管理): when it arrives, the quantity ordered of it, the
    /// purchase price and supplier; hidden lines stay in the table. The product's codes, name and stock are read
    /// from the product (Products).
    /// </summary>
    public partial class ProductsInTransit
    {
        [JsonProperty] public int? ProductID { get; set; }
        [JsonProperty] public int Quantity { get; set; }
        [JsonProperty] public int? OrderQuantity { get; set; }
        [JsonProperty] public DateTime? ArrivalDate { get; set; }
        [JsonProperty] public decimal? PricePurchase { get; set; }
        [JsonProperty] public string SupplierName { get; set; }
        [JsonProperty] public string Remark { get; set; }
        [JsonProperty] public bool Hide { get; set; }
        [JsonProperty] public DateTime? AddDate { get; set; } = DateTime.Now;
        [JsonProperty] public DateTime? LastDate { get; set; }
        [JsonProperty] public DateTime? ModifyDate { get; set; }

        [Navigate(nameof(ProductID))]
        public ProductsLite Products { get; set; }

        /// <summary>Days from today to the arrival; setting it moves the arrival date.</summary>
        [Column(IsIgnore = true)]
        public int ArrivalDays
        {
            get => ArrivalDate.HasValue ? (ArrivalDate.Value.Date - DateTime.Today).Days : 0;
            set => ArrivalDate = DateTime.Today.AddDays(value);
        }
        [Column(IsIgnore = true)] public string UserCode => Products?.UserCode;
        [Column(IsIgnore = true)] public string BarCode => Products?.BarCode;
        [Column(IsIgnore = true)] public string ProductName => Products?.ProductName;
        [Column(IsIgnore = true)] public double? UnitsInStock => Products?.UnitsInStock;
    }
}
