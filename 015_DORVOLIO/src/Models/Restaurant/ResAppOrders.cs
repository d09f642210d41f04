/*
 * Maps ResOrders onto the AppOrders table and adds a FingerCode column and a 150-character
 * ClientInfo column, both serialized under opt-in JSON. Their setters store a new value only when
 * it differs ordinally from the current one and then call OnPropertyChanged.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// AppOrders单客户端表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "AppOrders")]
    public class ResAppOrders : ResOrders
    {
        #region [ 属性 ]

        #region [ 指纹 ]

        /// <summary>
        /// 指纹
        /// </summary>
        [DisplayName("指纹")]
        [JsonProperty]
        public string FingerCode
        {
            get => fingercode;
            set
            {
                // Ordinal comparison, so null replacing null is no change.
                if (string.Equals(fingercode, value, StringComparison.Ordinal)) return;
                fingercode = value;
                OnPropertyChanged(_.FingerCode);
            }
        }
        private string fingercode;

        #endregion


        #region [ 客户端信息 ]

        /// <summary>
        /// 客户端信息
        /// </summary>
        [DisplayName("信息")]
        [JsonProperty]
        [Column(StringLength = 150)]
        public string ClientInfo
        {
            // FreeSql limits this column to 150 characters; FingerCode sets no length of its own.
            get => clientInfo;
            set
            {
                if (string.Equals(clientInfo, value, StringComparison.Ordinal)) return;
                clientInfo = value;
                OnPropertyChanged(_.ClientInfo);
            }
        }
        private string clientInfo;
        #endregion

        #endregion
    }
}
