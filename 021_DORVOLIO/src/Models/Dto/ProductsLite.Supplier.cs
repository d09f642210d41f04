using DORVOLIO.Models.Entity;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>The product's supplier (007's product picker filters by it; a new batch copies its name).</summary>
    public partial class ProductsLite
    {
        [JsonProperty]
        public int? SupplierID { get; set; }
        [Navigate(nameof(SupplierID))]
        public Suppliers Suppliers { get; set; }
    }
}
