using System;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>A product's units in a warehouse (table Stock): the sale sums them for the line's warehouse.</summary>
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Stock
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int id { get; set; }
        [JsonProperty]
        public int? SaveId { get; set; }
        [JsonProperty]
        public int? StockId { get; set; }
        [JsonProperty]
        public int? ProductID { get; set; }
        [JsonProperty]
        public int? Units { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public DateTime? Date { get; set; }
        [JsonProperty]
        public string Employee { get; set; }
    }
}
