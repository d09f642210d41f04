using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class TransportDocs2
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int? OrderID { get; set; }
    }
}
