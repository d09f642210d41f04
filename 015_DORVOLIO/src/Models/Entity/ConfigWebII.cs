/*
 * Describes the configWeb settings table twice. ConfigWebII adds BootstrapBlazor column settings
 * for a generated, searchable grid, and ConfigWebIII maps the same columns with no UI settings.
 * Both use opt-in JSON, so only members marked JsonProperty are serialized. Both disable FreeSql
 * structure sync, so neither class creates or alters the table.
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
    public class ConfigWebII
    {
        /// <summary>
        /// Setting bitOnly to null keeps null here, but the getter turns it into false, so the
        /// property never reads as null.
        /// </summary>
        private bool? _bitOnly = false;


        /// <summary>
        /// The database assigns ID as an identity column, and the grid hides it.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [Column(IsIdentity = true)]
        [JsonProperty]
        public int ID { get; set; }
        /// <summary>
        /// Key
        /// </summary>        
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [Column(StringLength = 128)]
        [DisplayName("Key")]
        [JsonProperty]
        public string keyname { get; set; }

        /// <summary>
        /// 名称
        /// </summary>
        [AutoGenerateColumn(DefaultSort = true, DefaultSortOrder = SortOrder.Asc)]
        [Column(StringLength = 128)]
        [DisplayName("名称")]
        [JsonProperty]
        public string Descr { get; set; }
        /// <summary>
        /// 值
        /// </summary>
        [Column(StringLength = 3000)]
        [DisplayName("设置值")]
        [JsonProperty]
        public string kevalue { get; set; }
        /// <summary>
        /// 类型
        /// </summary>
        [DisplayName("类型")]
        [JsonProperty]
        public KeyType KeyType { get; set; }
        /// <summary>
        /// 数字
        /// </summary>
        [DisplayName("数字")]
        [JsonProperty]
        public bool? bitOnly { get => _bitOnly ?? false; set => _bitOnly = value; }
        /// <summary>
        /// keyGroup starts as an empty string rather than null, so a new row has a group value even
        /// if none is chosen; the grid shows it at width 100, and rows sort ascending by Descr by
        /// default.
        /// </summary>
        [AutoGenerateColumn(Width = 100)]
        [Column(StringLength = 128)]
        [DisplayName("分组")]
        [JsonProperty]
        public string keyGroup { get; set; } = "";


    }

    /// <summary>
    /// 网页 AppSettings III
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "configWeb", DisableSyncStructure = true)]
    public class ConfigWebIII
    {
        /// <summary>
        /// Same null-to-false behavior as ConfigWebII: a null assignment is stored but reads back
        /// as false.
        /// </summary>
        private bool? _bitOnly = false;


        /// <summary>
        /// Column lengths match ConfigWebII (128 for key, name and group, 3000 for the value), so
        /// both types describe the same row shape.
        /// </summary>
        [Column(IsIdentity = true)]
        [JsonProperty]
        public int ID { get; set; }
        /// <summary>
        /// Key
        /// </summary>        
        [Column(StringLength = 128)]
        [DisplayName("Key")]
        [JsonProperty]
        public string keyname { get; set; }

        /// <summary>
        /// 名称
        /// </summary>
        [Column(StringLength = 128)]
        [DisplayName("名称")]
        [JsonProperty]
        public string Descr { get; set; }
        /// <summary>
        /// 值
        /// </summary>
        [Column(StringLength = 3000)]
        [DisplayName("设置值")]
        [JsonProperty]
        public string kevalue { get; set; }
        /// <summary>
        /// 类型
        /// </summary>
        [DisplayName("类型")]
        [JsonProperty]
        public KeyType KeyType { get; set; }
        /// <summary>
        /// 数字
        /// </summary>
        [DisplayName("数字")]
        [JsonProperty]
        public bool? bitOnly { get => _bitOnly ?? false; set => _bitOnly = value; }

        /// <summary>
        /// The empty-string default, as in ConfigWebII, keeps keyGroup non-null on newly created
        /// objects.
        /// </summary>
        [Column(StringLength = 128)]
        [DisplayName("分组")]
        [JsonProperty]
        public string keyGroup { get; set; } = "";


    }
}
