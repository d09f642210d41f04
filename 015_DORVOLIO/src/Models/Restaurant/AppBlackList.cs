using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 应用程序黑名单表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class AppBlackList
    {

        /// <summary>
        /// 主键
        /// </summary>
        [AutoGenerateColumn(IsVisibleWhenAdd = false, IsVisibleWhenEdit = false, DefaultSort = true, DefaultSortOrder = SortOrder.Desc, Order = 1, Visible = false)]
        [JsonProperty]
        [Column(IsPrimary = true)]
        public int ID { get; set; }

        /// <summary>
        /// 设备指纹/IP
        /// </summary>
        [DisplayName("设备指纹/IP")]
        [JsonProperty]
        public string FingerCode { get; set; }

        /// <summary>
        /// 备注
        /// </summary>
        [DisplayName("备注")]
        [JsonProperty]
        [Column(StringLength = 150)]
        public string Remark { get; set; }

    }
}
