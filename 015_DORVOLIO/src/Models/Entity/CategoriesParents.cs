using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 顶级分类: the CategoriesParents table.
    /// </summary>
    [Table(Name = nameof(CategoriesParents))]
    public class CategoriesParents : DataTableBase
    {
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int CategoryParentID { get; set; }

        [JsonProperty]
        [Column(StringLength = 50)]
        public string CategoryParentName { get; set; }

        [JsonProperty]
        public bool Hide { get; set; }
    }
}
