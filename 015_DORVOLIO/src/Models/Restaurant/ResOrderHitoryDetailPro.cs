/*
 * Reads rows of the Orders_hitory_Details table without letting FreeSql change its structure,
 * carrying quantity, unit price, an order link and a one-to-one Purchases record. OrderDate is not
 * a column: it comes from a locally set date, else the linked record's date, else today. The
 * Purchases setter reports OrderDate as changed because swapping the record can shift that
 * fallback.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using DORVOLIO.Models.Dto;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// "Orders_hitory_Details"表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "Orders_hitory_Details", DisableSyncStructure = true)]
    public class ResOrderHitoryDetailPro : DataTableBase
    {

        /// <summary>
        /// 日期
        /// </summary>
        [JsonProperty]
        [Column(IsIgnore = true)]
        [AutoGenerateColumn(FormatString = "yyyy-MM-dd")]
        [DisplayName("日期")]
        public DateTime OrderDate
        {
            // With nothing set and Purchases null, it returns today at midnight; once Purchases is
            // loaded its OrderDate wins unless a date was assigned here.
            get { return _OrderDate ?? Purchases?.OrderDate ?? DateTime.Now.Date; }
            set
            {
                // Compares against the computed date rather than the field, so assigning a value
                // equal to the current fallback returns early and leaves _OrderDate null, and the
                // date keeps following Purchases.
                if (DateTime.Equals(OrderDate, value)) return;
                _OrderDate = value;
                OnPropertyChanged(_.OrderDate);
            }
        }
        private DateTime? _OrderDate;

        /// <summary>
        /// 进买入ID
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        public int? OrderID
        {
            get => orderId;
            set
            {
                if (int.Equals(orderId, value)) return;
                orderId = value;
                OnPropertyChanged(_.OrderID);
            }
        }
        private int? orderId;

        /// <summary>
        /// 进买入编号
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("编号")]
        [Column(StringLength = 128)]
        [JsonProperty]
        public string UserCode
        {
            get => userCode;
            set
            {
                if (string.Equals(userCode, value, StringComparison.Ordinal)) return;
                userCode = value;
                OnPropertyChanged(_.UserCode);
            }
        }
        private string userCode;

        /// <summary>
        /// 数量
        /// </summary>
        [JsonProperty]
        [Column(DbType = "numeric(18,2)")]
        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center)]
        [DisplayName("数量")]
        public decimal? Quantity
        {
            get => orderQty;
            set
            {
                // decimal equality ignores scale, so changing 2.0 to 2.00 raises nothing, and null
                // replacing null is also no change; stored as numeric(18,2) and shown with N0, so
                // 12.00 displays as "12".
                if (decimal.Equals(orderQty, value)) return;
                orderQty = value;
                OnPropertyChanged(_.Quantity);
            }
        }
        private decimal? orderQty;

        /// <summary>
        /// 单价
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("单价")]
        public decimal UnitPrice
        {
            // Stored with four decimals but displayed with N2, so 3.4567 shows as "3.46".
            get => unitPrice;
            set
            {
                if (decimal.Equals(unitPrice, value)) return;
                unitPrice = value;
                OnPropertyChanged(_.UnitPrice);
            }
        }
        private decimal unitPrice;

        /// <summary>
        /// 一对一
        /// </summary>
        [Navigate(nameof(OrderID), TempPrimary = nameof(Orders_hitory.FacturaID))]
        [AutoGenerateColumn(Ignore = true)]
        public virtual Orders_hitory Purchases
        {
            // Joins this row's OrderID to Orders_hitory.FacturaID, which TempPrimary names in
            // place of that table's primary key.
            get => purchases;
            set
            {
                if (Equals(purchases, value)) return;
                purchases = value;
                OnPropertyChanged(_.OrderDate);
                OnPropertyChanged(_.Purchases);
            }
        }
        private Orders_hitory purchases;
    }
}
