using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>An order's invoice numbers, with the issuer's details (InvoiceSerialInfo) the sale copies onto them.</summary>
    [JsonObject(MemberSerialization.OptIn)]
    public partial class InvoiceSerial : InvoiceSerialInfo
    {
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
