/*
 * Links a product to a spec category, holding the category name, the loaded Spec, its child values
 * and a comma-joined string of those values for display. Setters store a new value only when it
 * differs and then call OnPropertyChanged. The childs text is built lazily from childList and
 * cached in _childs. Assigning childList clears that cache so the next read rebuilds it, and
 * assigning childs directly replaces it.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Linq;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 规格
    /// 用于商品型号之间的关系
    /// </summary>
    [JsonObject(MemberSerialization.OptOut)]
    public class SpecList : DataTableBase
    {
        private int _ID;
        /// <summary>
        /// Identity key for the link row, generated by the database.
        /// </summary>
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int ID
        {
            get { return _ID; }
            set
            {
                if (_ID == value)
                {
                    return;
                }
                _ID = value;
                OnPropertyChanged(cd.ID);
            }
        }

        /// <summary>
        /// Nullable so that an unassigned product is null, which makes Required fail validation
        /// with {0} replaced by the display name.
        /// </summary>
        private int? _ProductID;
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("商品ID")]
        public int? ProductID
        {
            get { return _ProductID; }
            set
            {
                if (Equals(_ProductID, value))
                {
                    return;
                }
                _ProductID = value;
                OnPropertyChanged(cd.ProductID);
            }
        }

        /// <summary>
        /// A plain int, so it defaults to 0 when unset; FreeSql's Navigate("SpecID") on spec uses
        /// this value to load the matching category.
        /// </summary>
        private int _SpecID;
        /// <summary>
        /// 参数分类ID
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("型号分类ID")]
        public int SpecID
        {
            get { return _SpecID; }
            set
            {
                if (_SpecID == value)
                {
                    return;
                }
                _SpecID = value;
                OnPropertyChanged(cd.SpecID);
            }
        }


        /// <summary>
        /// 参数分类
        /// </summary>
        private string _SpecName;
        /// <summary>
        /// 参数分类
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [DisplayName("型号分类")]
        public string SpecName
        {
            get { return _SpecName; }
            set
            {
                if (string.Equals(_SpecName, value, StringComparison.Ordinal))
                {
                    return;
                }
                _SpecName = value;
                OnPropertyChanged(cd.SpecName);
            }
        }

        private Spec _spec;
        /// <summary>
        /// 参数列表
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Navigate("SpecID")]
        public virtual Spec spec
        {
            get { return _spec; }
            set
            {
                if (Equals(_spec, value))
                {
                    return;
                }
                _spec = value;
                OnPropertyChanged(cd.spec);
            }
        }

        /// <summary>
        /// 子单位列表
        /// 数据库不会存在，NoSql才存
        /// </summary>
        private List<SpecChildList> _childList;
        /// <summary>
        /// Excluded from generated table columns; the setter compares lists by reference, so items
        /// added in place leave the cached childs text unchanged.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Navigate("SpecID")]
        public virtual List<SpecChildList> childList
        {
            get { return _childList; }
            set
            {
                if (Equals(_childList, value))
                {
                    return;
                }
                _childList = value;
                _childs = null;
                // Raises a notification for childs; the cached _childs is cleared so it is rebuilt
                // from the new list on the next read.
                OnPropertyChanged(cd.childs);
                OnPropertyChanged(cd.childList);
            }
        }

        /// <summary>
        /// 子规格字符串
        /// </summary>
        [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [JsonProperty]
        [DisplayName("型号")]
        [Column(IsIgnore = true)]
        public string childs
        {
            // Example: names "Red" and "Blue" give "Red,Blue". An empty or null list caches "",
            // which is non-null, so the text is not rebuilt until childList or childs is
            // reassigned; setting childs to null forces a rebuild on the next read.
            get { return _childs ?? (_childs = childListToString(childList)); }
            set
            {
                if (string.Equals(_childs, value, StringComparison.Ordinal))
                {
                    return;
                }
                _childs = value;
                OnPropertyChanged(cd.childs);
            }
        }
        private string _childs;

        /// <summary>
        /// 子规格字符串
        /// </summary>
        public static string childListToString(List<SpecChildList> childList)
        {
            // A null list yields an empty string instead of throwing.
            if (childList == null) { return string.Empty; }

            // string.Join writes a null SpecChildName as an empty slot, so "A", null, "B" becomes
            // "A,,B"; a null element in the list itself would throw inside the lambda.
            var childs = string.Join(",", childList.Select(a => a.SpecChildName));
            return childs;
        }
    }
}
