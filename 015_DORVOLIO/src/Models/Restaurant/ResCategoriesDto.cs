/*
 * Describes a category row that FreeSql maps to the Categories table. Only members marked
 * JsonProperty are serialized, and display names and widths feed BootstrapBlazor's generated
 * columns.
 */
using System.ComponentModel;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using DORVOLIO.Models.Dto;
using Newtonsoft.Json;


namespace DORVOLIO.Models.Restaurant
{
    [FreeSql.DataAnnotations.Table(Name = "Categories"), JsonObject(MemberSerialization.OptIn)]
    public class ResCategoriesDto
    {
        [DisplayName("ID"), JsonProperty, Column(IsIdentity = true)]
        public int CategoryID  { get; set; }

        /// <summary>
        /// A StringLength of -1 lets FreeSql create this column without a fixed length limit.
        /// </summary>
        [DisplayName("类别名称"), JsonProperty, Column(StringLength = -1)]
        public string CategoryName { get; set; }

        [JsonProperty]
        [DisplayName("排序")]
        [AutoGenerateColumn(Width = 80)]
        public string Sort { get; set; }
    }
}
