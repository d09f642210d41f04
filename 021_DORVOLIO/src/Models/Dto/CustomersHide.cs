using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [Table(Name = "Customers", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class CustomersHide
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int CustomerID { get; set; }
        [JsonProperty]
        public bool? hide { get; set; }
    }
}
