/*
 * Maps only the name, second name, identity ID and discount start quantity of the Categories
 * table. Opt-in JSON serialization means only members marked JsonProperty are written. Each setter
 * skips unchanged values and otherwise raises a change notification.
 */
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto
{

    /// <summary>
    /// 类别
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = nameof(Categories), DisableSyncStructure = true)]
    public partial class CategoriesNameOnly : DataTableBase
    {

        /// <summary>
        /// Setters compare strings ordinally. Changing "tea" to "Tea" therefore counts as a change
        /// and raises a notification.
        /// </summary>
        private string categoryName;
        private string categoryName2;
        /// <summary>
        /// Marked as an identity column, so the database generates the value on insert.
        /// </summary>
        private int categoryID;
        /// <summary>
        /// Nullable. Null leaves the starting quantity unset, which differs from 0.
        /// </summary>
        private int? discountsStart;

        /// <summary>
        /// 类别
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [Column(StringLength = 50)]
        [DisplayName("类别")]
        public string CategoryName { get => categoryName; set { if (string.Equals(categoryName, value, StringComparison.Ordinal)) return; categoryName = value; OnPropertyChanged(cd.CategoryName); } }

        /// <summary>
        /// 顶级分类
        /// </summary>
        [JsonProperty]
        [Column(StringLength = 200)]
        [DisplayName("顶级分类")]
        public string CategoryName2 { get => categoryName2; set { if (string.Equals(categoryName2, value, StringComparison.Ordinal)) return; categoryName2 = value; OnPropertyChanged(cd.CategoryName2); } }
        /// <summary>
        /// ID
        /// </summary>
        [JsonProperty]
        [Column(IsIdentity = true)]
        [DisplayName("ID")]
        public int CategoryID { get => categoryID; set { if (categoryID == value) return; categoryID = value; OnPropertyChanged(cd.CategoryID); } }

        /// <summary>
        /// 优惠起步数量
        /// </summary>
        [JsonProperty]
        [DisplayName("[餐馆组]优惠起步数量")]
        public int? DiscountsStart { get => discountsStart; set { if (discountsStart == value) return; discountsStart = value; OnPropertyChanged(cd.DiscountsStart); } }





    }

}
