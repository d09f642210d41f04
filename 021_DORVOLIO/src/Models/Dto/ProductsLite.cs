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
        public decimal? UnitsInStock { get; set; }
        [JsonProperty]
        public decimal? UnitsOnOrder { get; set; }
        [JsonProperty]
        public decimal? UnitsOnPurchase { get; set; }
        [JsonProperty]
        public decimal? QuantityPerUnit { get; set; }
        [JsonProperty]
        public decimal? QuantityPerUnit2nd { get; set; }
        [JsonProperty]
        public decimal? UnitPriceAVG { get; set; }
        [JsonProperty]
        public string UserCode { get; set; }
        [JsonProperty]
        public string BarCode { get; set; }
        [JsonProperty]
        public string ProductName { get; set; }
    }
}
