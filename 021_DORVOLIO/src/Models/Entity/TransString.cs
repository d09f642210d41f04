using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class TransString
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string String1 { get; set; }
        [JsonProperty]
        public string String2 { get; set; }
        [JsonProperty]
        public string String3 { get; set; }
        [JsonProperty]
        public string String4 { get; set; }
        [JsonProperty]
        public string String5 { get; set; }
        [JsonProperty]
        public string String6 { get; set; }
        [JsonProperty]
        public string String7 { get; set; }
    }
}
