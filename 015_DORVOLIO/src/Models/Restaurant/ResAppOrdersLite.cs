/*
 * Maps ResOrdersLite onto the AppOrders table, adding the same FingerCode and ClientInfo columns
 * as ResAppOrders and a list of ResAppOrderDetailLite rows joined by their OrderID. The
 * AutoGenerateColumn orders place FingerCode second in BootstrapBlazor's generated columns and
 * ClientInfo last, since a negative Order counts from the end, while the navigation list is left
 * out of them.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// AppOrders表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "AppOrders")]
    public class ResAppOrdersLite: ResOrdersLite
    {
        #region [ 属性 ]

        #region [ 指纹 ]

        /// <summary>
        /// 指纹
        /// </summary>
        [AutoGenerateColumn(Order = 2)]
        [DisplayName("指纹")]
        [JsonProperty]
        public string FingerCode
        {
            get => fingercode;
            set
            {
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
        [AutoGenerateColumn( Order = -1)]
        [DisplayName("信息")]
        [JsonProperty]
        [Column(StringLength = 150)]
        public string ClientInfo
        {
            // Capped at 150 characters in the AppOrders table.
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


        #region [ 导航对象 ]

        /// <summary>
        /// 导航属性
        /// </summary>
        [Navigate(nameof(ResAppOrderDetailLite.OrderID))]
        [AutoGenerateColumn(Ignore = true)]
        public virtual List<ResAppOrderDetailLite> AppOrderDetailLite
        {
            // The Navigate key names ResAppOrderDetailLite.OrderID, so FreeSql loads the detail
            // rows whose OrderID matches this order; being virtual lets FreeSql's lazy loading
            // override the getter when enabled.
            get { return appOrderDetailLite; }
            set
            {
                if (Equals(appOrderDetailLite, value)) return;
                appOrderDetailLite = value;
                OnPropertyChanged(_.AppOrderDetailLite);
            }
        }
        private List<ResAppOrderDetailLite> appOrderDetailLite;

        #endregion

    }
}
