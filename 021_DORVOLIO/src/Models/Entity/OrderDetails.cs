using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [Table(Name = "Order Details")]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class OrderDetails
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
    }
}
