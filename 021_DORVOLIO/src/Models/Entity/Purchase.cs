using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Purchase
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int? OrderID { get; set; }
        [JsonProperty]
        public int? SupplierID { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public DateTime? OrderTime { get; set; }
        [JsonProperty]
        public string Final { get; set; }
        [JsonProperty]
        public string Status { get; set; }
        [JsonProperty]
        public string Del { get; set; }
        [JsonProperty]
        public int? FacturaID { get; set; }
        [JsonProperty]
        public int? AlbaranID { get; set; }
        [JsonProperty]
        public DateTime? RequiredDate { get; set; }
        [JsonProperty]
        public DateTime? ShippedDate { get; set; }
        [JsonProperty]
        public int? ShipVia { get; set; }
        [JsonProperty]
        public decimal? Freight { get; set; }
        [JsonProperty]
        public string ShipName { get; set; }
        [JsonProperty]
        public string ShipAddress { get; set; }
        [JsonProperty]
        public string ShipCity { get; set; }
        [JsonProperty]
        public string ShipRegion { get; set; }
        [JsonProperty]
        public string ShipPostalCode { get; set; }
        [JsonProperty]
        public string ShipCountry { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public float? Discount { get; set; }
        [JsonProperty]
        public string Employe { get; set; }
        [JsonProperty]
        public DateTime? CloseDate { get; set; }
        [JsonProperty]
        public DateTime? CloseTime { get; set; }
        [JsonProperty]
        public decimal? SubTotal { get; set; }
        [JsonProperty]
        public decimal? ValueAddTax { get; set; }
        [JsonProperty]
        public decimal? Amount { get; set; }
        [JsonProperty]
        public decimal? AccountPayable { get; set; }
        [JsonProperty]
        public decimal? Paid { get; set; }
        [JsonProperty]
        public string PayMode { get; set; }
        [JsonProperty]
        public decimal? Cash { get; set; }
        [JsonProperty]
        public decimal? Vouchers { get; set; }
        [JsonProperty]
        public string VouchersID { get; set; }
        [JsonProperty]
        public DateTime? LimitDate { get; set; }
        [JsonProperty]
        public bool? TaxInclude { get; set; }
        [JsonProperty]
        public decimal? exchange_rate { get; set; }
        [JsonProperty]
        public int? OrderType { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
    }
}
