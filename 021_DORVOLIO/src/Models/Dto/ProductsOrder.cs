using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>A product as the sale's product search lists it (ReportService.Products_FillOrderForm): the weight and whether it is weighed (Option5 = 1).</summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public class ProductsOrder : ProductsLite
    {
        [JsonProperty]
        public double? weight { get; set; }
        [JsonProperty]
        public int? Option5 { get; set; }
    }
}
