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
    }
}
