using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class ExtOrders
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        /// <summary>The ticket's lines, the customer's phone and text, its total and date, as 027's 传送至上级主机 sends them.</summary>
        [JsonProperty, Column(StringLength = -1)]
        public string ExtOrderTxt { get; set; }
        [JsonProperty]
        public string ClientPhone { get; set; }
        [JsonProperty, Column(StringLength = -1)]
        public string ClientInfo { get; set; }
        [JsonProperty]
        public decimal? Total { get; set; }
        [JsonProperty]
        public DateTime? ExtDate { get; set; }
    }
}
