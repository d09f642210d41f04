using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class SysVer
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int uniVer { get; set; }
        [JsonProperty]
        public int configWeb { get; set; }
        [JsonProperty]
        public int configLocal { get; set; }
        [JsonProperty]
        public int oldVer { get; set; }
    }
}
