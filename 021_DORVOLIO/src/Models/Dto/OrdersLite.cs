using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [Table(Name = "Orders", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public partial class OrdersLite
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int OrderID { get; set; }
        [Navigate("OrderID")]
        public DORVOLIO.Models.Entity.E_Invoice EInvoice { get; set; }
        [JsonProperty]
        public int? FacturaID { get; set; }
        [JsonProperty]
        public string Status { get; set; }
        [JsonProperty]
        public string EInvoiceUUID { get; set; }
        [JsonProperty]
        public string EInvoiceNumber { get; set; }
        [JsonProperty]
        public int? AlbaranID { get; set; }
        [JsonProperty]
        public int? FacturaID2 { get; set; }
        [JsonProperty]
        public int? FacturaID3 { get; set; }
        [JsonProperty]
        public decimal? DiscountII { get; set; }
    }
}
