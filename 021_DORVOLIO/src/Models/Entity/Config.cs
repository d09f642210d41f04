using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Config
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int? ProductionRecord { get; set; }
        [JsonProperty]
        public int? FeePaymentRecord { get; set; }
        [JsonProperty]
        public int? SalesRecord { get; set; }
    }
}
