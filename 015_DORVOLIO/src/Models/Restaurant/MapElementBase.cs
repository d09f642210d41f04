using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Look and size of an element of a store map (MapElement, StoreMaps).
    /// </summary>
    public class MapElementBase : DataTableBase
    {
        [JsonProperty]
        [DisplayName("颜色")]
        [AutoGenerateColumn(ComponentType = typeof(ColorPicker))]
        public string Color { get; set; }

        [JsonProperty]
        [DisplayName("宽")]
        public double Width { get; set; }

        [JsonProperty]
        [DisplayName("高")]
        public double Height { get; set; }

        [JsonProperty]
        [DisplayName("层")]
        public int Layer { get; set; } = 1;
    }
}
