/*
 * Reads the existing Products table, which FreeSql is told not to alter, and adds a one-to-many
 * list of ResOrderDetails linked through their ProductID.
 */
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.Collections.Generic;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 产品表结构
    /// </summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsRes1 : Products
    {

        #region [ 列表 ]

        /// <summary>
        /// 列表
        /// </summary>
        [Navigate(nameof(ResOrderDetails.ProductID))]
        public virtual List<ResOrderDetails> OrderDetailss
        {
            // List equality is by reference, so assigning a new list notifies while adding items
            // to the current one does not.
            get { return orderdetailss; }
            set
            {
                if (Equals(orderdetailss, value)) return;
                orderdetailss = value;
                OnPropertyChanged(_.OrderDetailss);
            }
        }
        private List<ResOrderDetails> orderdetailss;

        #endregion

    }
}
