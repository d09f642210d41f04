using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    public partial class TaxGroup
    {
        /// <summary>
        /// The group's VAT rate as a fraction (0.21 for 21%): the grids name their tax columns with it.
        /// </summary>
        [JsonProperty]
        public decimal Iva { get; set; }
    }
}
