using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class CustomerPay
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int PayID { get; set; }
        [JsonProperty]
        public decimal? Cash { get; set; }
        [JsonProperty]
        public decimal? VISA { get; set; }
        [JsonProperty]
        public decimal? PayOthers { get; set; }
        [JsonProperty]
        public decimal? Bank { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public string UserID { get; set; }
        [JsonProperty]
        public int? CustomerID { get; set; }
        [JsonProperty]
        public string Status { get; set; }
    }
}
