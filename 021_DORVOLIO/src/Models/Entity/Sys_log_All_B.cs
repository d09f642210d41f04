using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [Table(Name = "Sys_log_All_B")]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Sys_log_All_B
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int OrderID { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public string Employye { get; set; }
        [JsonProperty]
        public decimal? SubTotal { get; set; }
    }
}
