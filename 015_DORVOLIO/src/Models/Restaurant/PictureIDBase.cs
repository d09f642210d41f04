/*
 * Adds a database-generated ID and a Name to the picture fields of PictureBase, using the same
 * compare-then-notify setters.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{

    /// <summary>
    /// 图片基础类
    /// </summary>
    public class PictureIDBase: PictureBase
    {
        #region -图片-

        /// <summary>
        /// ID
        /// </summary>
        [AutoGenerateColumn(Order = 2, DefaultSort = true, Width = 80, Visible = false
            , IsVisibleWhenAdd = false, IsReadonlyWhenEdit = true)]
        [DisplayName("ID")]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int? ID
        {
            // IsIdentity lets the database assign this value, so the add form hides it and the
            // edit form shows it read-only.
            get => id;
            set
            {
                // int.Equals here binds to object.Equals on boxed values, so null equals null and
                // 5 equals 5, and only a real change of the nullable ID notifies.
                if (int.Equals(id, value)) return;
                 id = value;
                OnPropertyChanged(_.ID);
            }
        }
        private int? id;

    /// <summary>
    /// 名称
    /// </summary>
    [AutoGenerateColumn(Order = 3)]
    [DisplayName("名称")]
    public string Name
    {
        get => name;
        set
        {
            if (string.Equals(name, value, StringComparison.Ordinal)) return;
            name = value;
            OnPropertyChanged(_.Name);
        }
    }
    private string name;

    #endregion
}
}
