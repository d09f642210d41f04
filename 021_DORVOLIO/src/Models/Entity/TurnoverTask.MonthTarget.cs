using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>A month's turnover target; Total and TurnoverRate are what the month sold against it (not stored).</summary>
    public partial class TurnoverTask
    {
        [JsonProperty]
        public int Year { get; set; }
        [JsonProperty]
        public int Month { get; set; }
        [JsonProperty]
        public decimal Turnover { get; set; }
        [Column(IsIgnore = true)]
        public decimal Total { get; set; }
        [Column(IsIgnore = true)]
        public decimal TurnoverRate { get; set; }
    }
}
