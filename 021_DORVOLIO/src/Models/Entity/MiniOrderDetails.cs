using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class MiniOrderDetails
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public decimal? Tax { get; set; }
        [JsonProperty]
        public string MiniOrderId { get; set; }
        [JsonProperty]
        public string UserCode { get; set; }
        [JsonProperty]
        public string ProductName { get; set; }
        [JsonProperty]
        public decimal? UnitPrice { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public decimal? QuantityII { get; set; }
        [JsonProperty]
        public decimal? Quantity { get; set; }
        [JsonProperty]
        public decimal? Total { get; set; }
    }
}
