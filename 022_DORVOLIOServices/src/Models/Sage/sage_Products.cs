using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Sage
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class sage_Products
    {
        [JsonProperty]
        public string CategoryID { get; set; }
        [JsonProperty]
        public string UserCode { get; set; }
        [JsonProperty]
        public string BarCode { get; set; }
        [JsonProperty]
        public string ProductName { get; set; }
        [JsonProperty]
        public string ProductName2 { get; set; }
        [JsonProperty]
        public int QuantityPerUnit { get; set; }
        [JsonProperty]
        public int QuantityPerUnit2nd { get; set; }
        [JsonProperty]
        public decimal? PricePurchase { get; set; }
        [JsonProperty]
        public decimal UnitPrice { get; set; }
        [JsonProperty]
        public decimal? UnitPrice2 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice3 { get; set; }
        [JsonProperty]
        public decimal? UnitPrice4 { get; set; }
        [JsonProperty]
        public decimal? Tax { get; set; }
        [JsonProperty]
        public string Discount { get; set; }
        [JsonProperty]
        public decimal UnitsInStock { get; set; }
        [JsonProperty]
        public string StorageLocation { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
    }
}
