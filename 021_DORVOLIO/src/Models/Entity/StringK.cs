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
        [JsonProperty, Column(IsPrimary = true)]
        public int TaxType { get; set; }
        [JsonProperty]
        public string LanguageName { get; set; }
        [JsonProperty]
        public string LanguageString { get; set; }
        [JsonProperty]
        public string TaxTypeName { get; set; }
    }
}
