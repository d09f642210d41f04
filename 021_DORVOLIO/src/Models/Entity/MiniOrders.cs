using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class MiniOrders
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public bool? Req { get; set; }
        [JsonProperty]
        public decimal? ReqTotal { get; set; }
        [JsonProperty]
        public string MiniOrderId { get; set; }
        [JsonProperty]
        public string Status { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public string CustomerName { get; set; }
        [JsonProperty]
        public string TaxNumber { get; set; }
        [JsonProperty]
        public string LinkmanPhone { get; set; }
        [JsonProperty]
        public string Adder { get; set; }
        [JsonProperty]
        public string Street { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Province { get; set; }
        [JsonProperty]
        public string Zip { get; set; }
        [JsonProperty]
        public string Country { get; set; }
        [JsonProperty]
        public string openId { get; set; }
        [JsonProperty]
        public decimal? Qty { get; set; }
        [JsonProperty]
        public decimal? Amount { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public string PayMode { get; set; }
        [Column(IsIgnore = true)]
        public bool Selected { get; set; }
    }
}
