using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class InvoiceSerial
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int? OrderID { get; set; }
        [JsonProperty]
        public int? InvoiceA { get; set; }
        [JsonProperty]
        public int? InvoiceB { get; set; }
        [JsonProperty]
        public int? InvoiceC { get; set; }
    }
}
