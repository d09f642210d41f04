using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class StockName
    {
        [JsonProperty]
        public int? StockZoneID { get; set; }
        [JsonProperty]
        public string stock_ID { get; set; }
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int id { get; set; }
    }
}
