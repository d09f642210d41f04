/*
 * Maps rows of the Customers table through FreeSql and feeds BootstrapBlazor's generated
 * searchable, filterable and sortable table and forms; PriceType and TaxType are nullable but read
 * back defaults when empty.
 */
using static DORVOLIO.Enums;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true, ShowTips = true)]
    [Table(Name = "Customers", DisableSyncStructure = true) ]
    public class CustomersMaui
    {
        /// <summary>
        /// Both getters fall back to these same starting values, so assigning null stores null
        /// while reading returns 1 or 含税.
        /// </summary>
        private int? _PriceType = 1;
        private 计税方式? _TaxType = 计税方式.含税;

        [JsonProperty]
        [DisplayName("ID")]
        [AutoGenerateColumn(Width = 50, IsVisibleWhenEdit = false, IsVisibleWhenAdd = false)]
        [Column(IsIdentity = true)]
        public int CustomerID { get; set; }

        [JsonProperty]
        [DisplayName("客户名")]
        [Required(ErrorMessage = "{0}不能为空！")]
        public string CompanyName { get; set; }
        [JsonProperty]
        [DisplayName("电话")]
        [Column(DbType = "varchar(50)")]
        public string Phone { get; set; }
        [JsonProperty]
        [DisplayName("价格类型")]
        public int? PriceType { get => _PriceType ?? 1; set { if (_PriceType == value) return; _PriceType = value; } }

        /// <summary>
        /// MapType stores the enum as its integer value; like PriceType, the setter skips the
        /// assignment when the value is unchanged.
        /// </summary>
        [JsonProperty]
        [Column(MapType = typeof(int))]
        [DisplayName("计税类型")]
        public 计税方式? TaxType { get => _TaxType ??计税方式.含税; set { if (_TaxType == value) return; _TaxType = value; } }
    }
}
