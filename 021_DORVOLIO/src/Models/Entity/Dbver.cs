using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Dbver
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int id { get; set; }
        [JsonProperty]
        public int coupon { get; set; }
        [JsonProperty]
        public int ver { get; set; }
    }
}
