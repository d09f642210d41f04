using System;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>A voucher (代金券) the sale issues or redeems: the order it belongs to, its date and its amount (stored negated).</summary>
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Vouchers
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int OrderID { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public decimal? Cash { get; set; }
    }
}
