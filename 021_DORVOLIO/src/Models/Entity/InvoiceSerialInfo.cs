using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class InvoiceSerialInfo
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string InvoiceTitle { get; set; }
        [JsonProperty]
        public string InvoiceTitle2 { get; set; }
        [JsonProperty]
        public string TaxNumber { get; set; }
        [JsonProperty]
        public string Address { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Region { get; set; }
        [JsonProperty]
        public string PostalCode { get; set; }
        [JsonProperty]
        public string Phone { get; set; }
    }
}
