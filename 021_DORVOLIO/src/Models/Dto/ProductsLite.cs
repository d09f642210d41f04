using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [Table(Name = "Products", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class ProductsLite
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ProductID { get; set; }
        [JsonProperty]
        public int? CategoryID { get; set; }
        [Navigate("CategoryID")]
        public DORVOLIO.Models.Entity.Categories categories { get; set; }
        [JsonProperty]
        public double? UnitsInStock { get; set; }
        [JsonProperty]
        public double? UnitsOnOrder { get; set; }
        [JsonProperty]
        public double? UnitsOnPurchase { get; set; }
        [JsonProperty]
        public int QuantityPerUnit { get; set; }
        [JsonProperty]
        public int QuantityPerUnit2nd { get; set; }
        [JsonProperty]
        public decimal? UnitPriceAVG { get; set; }
        [JsonProperty]
        public string UserCode { get; set; }
        [JsonProperty]
        public string BarCode { get; set; }
        [JsonProperty]
        public string ProductName { get; set; }
        [JsonProperty]
        public string ProductName2 { get; set; }
        /// <summary>The best-before date (the main menu's expiry check reads it as a date).</summary>
        [JsonProperty]
        public string ProductName4 { get; set; }
        [JsonProperty]
        public decimal UnitPrice { get; set; }
        [JsonProperty]
        public decimal? UnitPrice2 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice3 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice4 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice5 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice6 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice7 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice8 { get; set; }
        [JsonProperty]
        public decimal? PricePurchase { get; set; }
        [JsonProperty]
        public DORVOLIO.Enums.商品状态? MarketingNO { get; set; }
        [JsonProperty]
        public string Picture { get; set; }
        [JsonProperty]
        public float? Tax { get; set; }
        [JsonProperty]
        public int? Discount { get; set; }
        [JsonProperty]
        public string StorageLocation { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public string ProductName3 { get; set; }
        [JsonProperty]
        public string Leng5Remark { get; set; }
        [JsonProperty]
        public string Leng2Remark { get; set; }
        [JsonProperty]
        public Guid? UUID { get; set; }
    }
}
