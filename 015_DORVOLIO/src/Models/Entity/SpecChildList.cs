/*
 * Defines one named child value of a spec category, stored by FreeSql and linked to its Spec
 * through SpecID; its setters skip equal values and otherwise call OnPropertyChanged.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 参数分类
    /// </summary>
    [JsonObject(MemberSerialization.OptOut)]
    public class SpecChildList : DataTableBase
    {
        private int _SpecChildListID;
        /// <summary>
        /// Identity key generated by the database, hidden in generated tables and read-only in both
        /// add and edit forms.
        /// </summary>
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [JsonProperty]
        [DisplayName("ID")]
        [Column(IsIdentity = true)]
        public int SpecChildListID
        {
            get { return _SpecChildListID; }
            set
            {
                if (_SpecChildListID == value)
                {
                    return;
                }
                _SpecChildListID = value;
                OnPropertyChanged(cd.SpecChildListID);
            }
        }

        private int? _SpecID;
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("分类ID")]
        public int? SpecID
        {
            get { return _SpecID; }
            set
            {
                // For int? the == operator is lifted: null equals null, and null never equals any
                // number, so moving between null and 0 fires the change call.
                if (_SpecID == value)
                {
                    return;
                }
                _SpecID = value;
                OnPropertyChanged(cd.SpecID);
            }
        }

        private string _SpecChildName;
        /// <summary>
        /// Spec.childListToString and SpecList.childListToString join these names with commas, so a
        /// name that contains a comma reads as two entries in that string.
        /// </summary>
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("名称")]
        public string SpecChildName
        {
            get { return _SpecChildName; }
            set
            {
                if (string.Equals(_SpecChildName, value, StringComparison.Ordinal))
                {
                    return;
                }
                _SpecChildName = value;
                OnPropertyChanged(cd.SpecChildName);
            }
        }
    }
}
