using System.ComponentModel;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// Columns of the Categories table shared by its views (CategoriesLite, CategoriesLite2,
    /// CategoriesRes, CategoriesESBase) and by the entity Categories.
    /// </summary>
    public class CategoriesBase : DataTableBase
    {
        /// <summary>
        /// 类别ID
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int CategoryID { get; set; }

        [AutoGenerateColumn(Order = 1)]
        [JsonProperty]
        [Column(StringLength = 50)]
        [DisplayName("类别")]
        public string CategoryName { get; set; }

        [AutoGenerateColumn(Order = 3)]
        [JsonProperty]
        [Column(StringLength = 200)]
        [DisplayName("类别2")]
        public string CategoryName2 { get; set; }

        [AutoGenerateColumn(Order = 4)]
        [JsonProperty]
        [Column(StringLength = -1)]
        [DisplayName("描述")]
        public string Description { get; set; }

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(StringLength = -1)]
        public string type1 { get; set; }

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        public string Reserve_function { get; set; }
    }
}
