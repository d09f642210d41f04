using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 系统记录: the sales log (Sys_log); Sys_log_All and Sys_log_All_B hold the whole log and the purchase log.
    /// </summary>
    [Table(Name = "Sys_log")]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Sys_log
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
