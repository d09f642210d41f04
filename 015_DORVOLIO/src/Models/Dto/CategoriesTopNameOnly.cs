/*
 * Maps the CategoriesParents table as top-level categories, with an identity ID, a name, a hide
 * flag and their child categories. Children are loaded as CategoriesLite rows whose
 * CategoryParentID matches this row's CategoryParentID. JSON serialization is opt-in, so only
 * JsonProperty members are written, including the child list. Setters skip unchanged values and
 * otherwise raise a change notification.
 */
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 类别2
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = nameof(CategoriesParents), DisableSyncStructure = true)]
    public partial class CategoriesTopNameOnly : DataTableBase
    {

        /// <summary>
        /// Identity key that child CategoriesLite rows reference through their CategoryParentID.
        /// </summary>
        private int categoryParentID;
        /// <summary>
        /// Compared ordinally by the setter, so a change in letter case alone counts as a change.
        /// </summary>
        private string categoryParentName;
        /// <summary>
        /// Setter compares list references only. Assigning a different list with the same items
        /// still notifies, while adding to or removing from the current list raises nothing.
        /// </summary>
        private List<CategoriesLite> categories;
        /// <summary>
        /// Defaults to false, so new top-level categories start visible.
        /// </summary>
        private bool hide = false;

        /// <summary>
        /// 顶级分类ID
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int CategoryParentID { get => categoryParentID; set { if (categoryParentID == value) return; categoryParentID = value; OnPropertyChanged(cd.CategoryParentID); } }

        /// <summary>
        /// 类别2
        /// </summary>
        [AutoGenerateColumn(Order = 1)]
        [JsonProperty]
        [Column(StringLength = 50)]
        [DisplayName("顶级分类")]
        public string CategoryParentName { get => categoryParentName; set { if (string.Equals(categoryParentName, value, StringComparison.Ordinal)) return; categoryParentName = value; OnPropertyChanged(cd.CategoryParentName); } }


        /// <summary>
        /// 一对多
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Navigate(nameof(CategoriesLite.CategoryParentID))]
        public virtual List<CategoriesLite> Categories { get => categories; set { if (Equals(categories, value)) return; categories = value; OnPropertyChanged(cd.Categories); } }


        /// <summary>
        /// 隐藏
        /// </summary>
        [JsonProperty]
        [DisplayName("隐藏")]
        public bool Hide { get => hide; set { if (hide == value) return; hide = value; OnPropertyChanged(cd.Hide); } }

    }

}
