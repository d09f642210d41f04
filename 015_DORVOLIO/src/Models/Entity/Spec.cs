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
    /// 参数分类
    /// </summary>
    [JsonObject(MemberSerialization.OptOut)]
    public class Spec : DataTableBase
    {
        private int _SpecID;
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = -1)]
        [JsonProperty]
        [DisplayName("ID")]
        [Column(IsIdentity = true)]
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

        private string _Name;
        /// <summary>
        /// 参数分类名称
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("型号分类")]
        public string Name
        {
            get { return _Name; }
            set
            {
                if (string.Equals(_Name, value, StringComparison.Ordinal))
                {
                    return;
                }
                _Name = value;
                OnPropertyChanged(cd.Name);
            }
        }

        private List<SpecChildList> _childList;
        /// <summary>
        /// 子单位名称
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Navigate("SpecID")]
        public virtual List<SpecChildList> childList
        {
            get { return _childList; }
            set
            {
                // This is a reference comparison, so changing the contents of the current list
                // notifies nothing.
                if (Equals(_childList, value))
                {
                    return;
                }
                _childList = value;
                // Notifies for childs because it is shown from this list. The cached _childs is
                // cleared here, so the getter rebuilds the string from the new list.
                _childs = null;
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
            // Built lazily on first read and cached; the cache changes when childs or childList is
            // assigned. A null childList yields "" and caches it.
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
            // A missing list gives "", not null, so childs never returns null after its first
            // read.
            if (childList == null) { return string.Empty; }

            // Example: names "S" and "M" give "S,M"; an empty list gives "". A null SpecChildName
            // becomes an empty slot, so "S", null gives "S,".
            var childs = string.Join(",", childList.Select(a => a.SpecChildName));
            return childs;
        }
    }
}
