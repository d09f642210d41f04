using System;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>A VIP customer's prepaid deposit, written to the points server (the OrdersRemoteVIP table) by 027's customer screen.</summary>
    [JsonObject(MemberSerialization.OptIn)]
    public partial class OrdersRemoteVIP
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string CustomerID { get; set; }
        [JsonProperty]
        public string EmployeeID { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public DateTime? RequiredDate { get; set; }
        [JsonProperty]
        public string ShipAddress { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public decimal? Subtotal { get; set; }
    }
}
