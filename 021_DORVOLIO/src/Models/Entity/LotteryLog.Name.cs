using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>A lottery's record (007 Form抽奖记录 searches it by name).</summary>
    public partial class LotteryLog
    {
        [JsonProperty]
        public string Name { get; set; }
    }
}
