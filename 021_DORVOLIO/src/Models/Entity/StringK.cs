using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [Table(Name = "String")]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class StringK
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int TaxType { get; set; }
        [JsonProperty]
        public string LanguageName { get; set; }
    }
}
