using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class TagColor
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ColorID { get; set; }
        [JsonProperty]
        public string Colorname { get; set; }
        [JsonProperty]
        public string Colorvalue { get; set; }
    }
}
