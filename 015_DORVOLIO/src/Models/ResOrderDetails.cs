using DORVOLIO.Models.Dto;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models
{
    /// <summary>
    /// Order line of the restaurant (table ResOrderDetails).
    /// </summary>
    public class ResOrderDetails : DataTableBase
    {
        [JsonProperty]
        [Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }

        [JsonProperty]
        [DisplayName("订单号")]
        public int OrderID { get; set; }

        [JsonProperty]
        [DisplayName("商品标识")]
        public int ProductID { get; set; }
    }
}
