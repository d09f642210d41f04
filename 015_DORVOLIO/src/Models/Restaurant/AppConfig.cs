/*
 * Holds app-wide settings for the price mode and for how categories and dishes are hidden; each
 * value starts at a default, so a new instance is usable before any row is loaded.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Opt-in serialization: Newtonsoft writes only members tagged [JsonProperty], so a new
    /// property without that tag is left out of the JSON.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class AppConfig
    {
        [AutoGenerateColumn(Order = 1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int AppConfigID { get; set; }

        [DisplayName("价格方式")]
        [JsonProperty]
        [Column(StringLength = 128)]
        public PriceType PriceType { get; set; } = PriceType.默认;

        [DisplayName("分类隐藏方式")]
        [JsonProperty]
        [Column(StringLength = 128)]
        public HideType CategoriesHideType { get; set; } = HideType.全部显示;

        [DisplayName("菜品隐藏方式")]
        [JsonProperty]
        [Column(StringLength = 128)]
        public HideType ProductHideType { get; set; } = HideType.全部显示;
    }
}
