using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>The document attached to the order (007 Form清关单 links its customs document): its kind and ID.</summary>
    public partial class OrdersLite
    {
        [JsonProperty]
        public Enums.附加单据类型? DocType { get; set; }
        [JsonProperty]
        public int? DocID { get; set; }
    }
}

namespace DORVOLIO.Models.Entity
{
    /// <summary>The order's attached document (the upgrade adds DocType and DocID to Orders).</summary>
    public partial class Orders
    {
        [JsonProperty]
        public Enums.附加单据类型? DocType { get; set; }
        [JsonProperty]
        public int? DocID { get; set; }
    }
}
