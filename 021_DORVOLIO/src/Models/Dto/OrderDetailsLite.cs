using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [Table(Name = "Order Details", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class OrderDetailsLite
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
    }
}
