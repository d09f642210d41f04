using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Settlements
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string SettlementID { get; set; }
        [JsonProperty]
        public DateTime? SettlementDate { get; set; }
        [JsonProperty]
        public string OrderType { get; set; }
        [JsonProperty]
        public decimal? OrderTotal { get; set; }
        [JsonProperty]
        public decimal? Received { get; set; }
        [JsonProperty]
        public decimal? Commission { get; set; }
        [JsonProperty]
        public decimal? Arrears { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public string EmployeeName { get; set; }
        [JsonProperty]
        public DateTime? RemindDate { get; set; }
        [JsonProperty]
        public string SettlementEmployeeName { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public string Review { get; set; }
        [JsonProperty]
        public string SalesRecordIDs { get; set; }
        [Column(IsIgnore = true)]
        public System.Drawing.Color? color { get; set; }
    }
}
