using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 客户记录: one line of a customer's account history.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public partial class cus_log
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int CID { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public string Employye { get; set; }
        [JsonProperty]
        public decimal? SubTotal { get; set; }
        [JsonProperty]
        public decimal? Suma { get; set; }
    }
}
