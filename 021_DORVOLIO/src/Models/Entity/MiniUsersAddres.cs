using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class MiniUsersAddres
    {
        [JsonProperty]
        public int MiniUserID { get; set; }
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public bool? Req { get; set; }
        [JsonProperty]
        public string CompanyName { get; set; }
        [JsonProperty]
        public string CustomerName { get; set; }
        [JsonProperty]
        public string LinkmanPhone { get; set; }
        [JsonProperty]
        public string Adder { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Street { get; set; }
        [JsonProperty]
        public string TaxNumber { get; set; }
        [JsonProperty]
        public string source { get; set; }
        [JsonProperty]
        public string openId { get; set; }
        [JsonProperty]
        public string Province { get; set; }
        [JsonProperty]
        public string Country { get; set; }
        [JsonProperty]
        public string Zip { get; set; }
        [JsonProperty]
        public string Email { get; set; }
        [JsonProperty]
        public int pricetype { get; set; }
    }
}
