/*
 * Carries the configWeb field set with BootstrapBlazor display settings only: unlike ConfigWebII,
 * it has no FreeSql column lengths, no identity flag and no JsonProperty marks.
 */
using DORVOLIO.EnumsRes;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 网页 AppSettings III
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true, ShowTips = true)]
    [Table(Name = "configWeb", DisableSyncStructure = true)]
    public class ConfigWebIIMetadata
    {
        /// <summary>
        /// A null assignment is stored, but bitOnly reads it back as false.
        /// </summary>
        private bool? _bitOnly = false;


        /// <summary>
        /// ID is hidden and read-only in both add and edit forms, so users never type it.
        /// </summary>
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        public int ID { get; set; }
        /// <summary>
        /// Key
        /// </summary>        
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [DisplayName("Key")]
        public string keyname { get; set; }

        /// <summary>
        /// 名称
        /// </summary>
        [AutoGenerateColumn(DefaultSort = true, DefaultSortOrder = SortOrder.Asc)]
        [DisplayName("名称")]
        public string Descr { get; set; }
        /// <summary>
        /// 值
        /// </summary>
        [DisplayName("设置值")]
        public string kevalue { get; set; }
        /// <summary>
        /// 类型
        /// </summary>
        [DisplayName("类型")]
        public KeyType KeyType { get; set; }
        /// <summary>
        /// 数字
        /// </summary>
        [DisplayName("数字")]
        public bool? bitOnly { get => _bitOnly ?? false; set => _bitOnly = value; }
        /// <summary>
        /// keyGroup defaults to an empty string and shows at width 100; rows sort ascending by
        /// Descr unless the user picks another column.
        /// </summary>
        [AutoGenerateColumn(Width = 100)]
        [DisplayName("分组")]
        public string keyGroup { get; set; } = "";


    }

}
