using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [Table(Name = "Order Details")]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class OrderDetails
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int? OrderID { get; set; }
        [JsonProperty]
        public int? ProductID { get; set; }
        [JsonProperty]
        public string BarCode { get; set; }
        [JsonProperty]
        public string UserCode { get; set; }
        [JsonProperty]
        public float? Tax { get; set; }
        [JsonProperty]
        public string ProductName { get; set; }
        [JsonProperty]
        public decimal? UnitPricePuchase { get; set; }
        [JsonProperty]
        public decimal? UnitPrice { get; set; }
        [JsonProperty]
        public int? Bultos2nd { get; set; }
        [JsonProperty]
        public int? Bultos { get; set; }
        [JsonProperty]
        public int? QuantityPerUnit2nd { get; set; }
        [JsonProperty]
        public int? QuantityPerUnit { get; set; }
        [JsonProperty]
        public decimal? TaxC { get; set; }
        [JsonProperty]
        public decimal? PriceBase { get; set; }
        [JsonProperty]
        public decimal? PriceIncTax { get; set; }
        [JsonProperty]
        public decimal? Quantity { get; set; }
        // The line's subtotal, discount and discounted price are the data set's sums, no columns of [Order Details].
        [JsonProperty, Column(IsIgnore = true)]
        public string Subtotal { get; set; }
        [JsonProperty]
        public string Profits { get; set; }
        [JsonProperty, Column(IsIgnore = true)]
        public double? Discounttotal { get; set; }
        [JsonProperty, Column(IsIgnore = true)]
        public double? DiscountedPrice { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
        [JsonProperty]
        public double? EDiscount { get; set; }
        [JsonProperty]
        public decimal? EC { get; set; }
        [JsonProperty]
        public double? Discount { get; set; }
        [JsonProperty]
        public double? length { get; set; }
        [JsonProperty]
        public double? width { get; set; }
        [JsonProperty]
        public double? height { get; set; }
        [JsonProperty]
        public double? weight { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public string Action { get; set; }
        [JsonProperty]
        public decimal? PrnQty { get; set; }
        [JsonProperty]
        public int? PickupLevel { get; set; }
        [JsonProperty]
        public int? Option1 { get; set; }
        [JsonProperty]
        public string Remark1 { get; set; }
        [JsonProperty]
        public double? field1 { get; set; }
        [JsonProperty]
        public double? field2 { get; set; }
        [JsonProperty]
        public double? field3 { get; set; }
        [JsonProperty]
        public string ProductName2 { get; set; }
        [JsonProperty]
        public decimal? PriceBasePrint { get; set; }
        [JsonProperty]
        public int? EDvip { get; set; }
        [JsonProperty]
        public double? DiscountII { get; set; }
        [JsonProperty]
        public double? DiscountI { get; set; }
        [JsonProperty]
        public double? DiscountO { get; set; }
        [JsonProperty]
        public int? DGvip { get; set; }
    }
}
