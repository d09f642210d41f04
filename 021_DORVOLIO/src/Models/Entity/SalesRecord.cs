using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class SalesRecord
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string OrderType { get; set; }
        [JsonProperty]
        public decimal? Commission { get; set; }
        [JsonProperty]
        public decimal? CommissionRate { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public decimal? DiscountReal { get; set; }
        [JsonProperty]
        public DateTime? 到期日期 { get; set; }
        [JsonProperty]
        public DORVOLIO.Enums.到期情况 到期情况 { get; set; }
        [JsonProperty]
        public DateTime? SalesDate { get; set; }
        [JsonProperty]
        public int? OrderID { get; set; }
        [JsonProperty]
        public decimal? OrderTotal { get; set; }
        [JsonProperty]
        public string EmployeeName { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
    }
}
