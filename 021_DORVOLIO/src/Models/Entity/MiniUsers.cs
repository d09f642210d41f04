using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class MiniUsers
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string source { get; set; }
        [JsonProperty]
        public string description { get; set; }
        [JsonProperty]
        public int SellerID { get; set; }
        [JsonProperty]
        public string openId { get; set; }
        [JsonProperty]
        public string name { get; set; }
        [JsonProperty]
        public string username { get; set; }
        [JsonProperty]
        public string hash { get; set; }
        [JsonProperty]
        public string avatar { get; set; }
        [JsonProperty]
        public int pricetype { get; set; }
        [JsonProperty]
        public string mail { get; set; }
        [JsonProperty]
        public DateTime? ModifyDate { get; set; }
    }
}
