using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Suppliers
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int SupplierID { get; set; }
        [JsonProperty]
        public string CompanyName { get; set; }
        [JsonProperty]
        public string ContactName { get; set; }
        [JsonProperty]
        public string Address { get; set; }
        [JsonProperty]
        public string AddressNumber { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Region { get; set; }
        [JsonProperty]
        public string PostalCode { get; set; }
        [JsonProperty]
        public string Phone { get; set; }
        [JsonProperty]
        public string Fax { get; set; }
        [JsonProperty]
        public decimal? ConsumerOnOrder { get; set; }
        [JsonProperty]
        public decimal? ConsumerOnPurchase { get; set; }
        [JsonProperty]
        public float? Discount { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public string Picture { get; set; }
        [JsonProperty]
        public DateTime? LastPurchaseDate { get; set; }
        [JsonProperty]
        public int? PayDays { get; set; }
        [JsonProperty]
        public decimal? Prepaid { get; set; }
        [JsonProperty]
        public string HomePage { get; set; }
        [JsonProperty]
        public decimal? NeedPay { get; set; }
        [JsonProperty]
        public int? InitCode { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
        [JsonProperty]
        public double? size { get; set; }
        [JsonProperty]
        public bool? hide { get; set; }
    }
}
