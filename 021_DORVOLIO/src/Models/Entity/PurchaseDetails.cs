using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [Table(Name = "Purchase Details")]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class PurchaseDetails
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int? OrderID { get; set; }
        [JsonProperty]
        public int? ProductID { get; set; }
        [JsonProperty]
        public string UserCode { get; set; }
        [JsonProperty]
        public string ProductName { get; set; }
        [JsonProperty]
        public decimal? UnitPrice { get; set; }
        [JsonProperty]
        public double? Quantity { get; set; }
        [JsonProperty]
        public float? Tax { get; set; }
        [JsonProperty]
        public int? QuantityPerUnit { get; set; }
        [JsonProperty]
        public int? Bultos { get; set; }
        [JsonProperty]
        public int? Discount { get; set; }
        // The line's subtotal and discount are the data set's sums, no columns of [Purchase Details].
        [JsonProperty, Column(IsIgnore = true)]
        public string Subtotal { get; set; }
        [JsonProperty, Column(IsIgnore = true)]
        public string Discounttotal { get; set; }
        [JsonProperty]
        public int? Bultos2nd { get; set; }
        [JsonProperty]
        public int? QuantityPerUnit2nd { get; set; }
        [JsonProperty]
        public decimal? PriceSale { get; set; }
        [JsonProperty]
        public string BarCode { get; set; }
        [JsonProperty]
        public decimal? PriceFactory { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
    }
}
