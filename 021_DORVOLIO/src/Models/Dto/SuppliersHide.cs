using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [Table(Name = "Suppliers", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class SuppliersHide
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int SupplierID { get; set; }
        [JsonProperty]
        public bool? hide { get; set; }
    }
}
