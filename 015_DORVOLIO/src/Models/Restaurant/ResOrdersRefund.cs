/*
 * Defines a refund view of a row in the Orders table, holding its serial number, table number,
 * customer key, customer record, status and total. Only members marked with JsonProperty are
 * serialized because of the opt-in setting, so the Customers navigation stays out of JSON. Each
 * setter writes its backing field and raises PropertyChanged only when the new value differs, so
 * the bound table only refreshes on real changes. Customers is linked through CustomerID.
 */
using System.ComponentModel;
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 退货订单
    /// </summary>
    [JsonObject(MemberSerialization.OptIn), Table(Name = "Orders")]
    public class ResOrdersRefund : DataTableBase
    {
        /// <summary>
        /// Backing fields for the properties below; code should go through the properties so that
        /// change notifications fire.
        /// </summary>
        private int OrderID1;
        private string DistributionID1;
        private string CustomerID1;
        /// <summary>
        /// Starts as an empty instance, so Customers reads non-null until something assigns null to
        /// it.
        /// </summary>
        private ResCustomersLite Customers1 = new ResCustomersLite();
        /// <summary>
        /// Nullable so an order can have no status; the Status column maps the enum to a string of
        /// at most 50 characters.
        /// </summary>
        private OrderStatus? Status1;
        private decimal? SubTotal1;

        /// <summary>
		/// 流水号
		/// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false, DefaultSort = true, DefaultSortOrder = SortOrder.Desc, IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true)]
        [Column(IsPrimary = true), DisplayName("流水号"), JsonProperty]
        public int OrderID { get => OrderID1; set { if (OrderID1 != value) { OrderID1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(OrderID))); } } }

        /// <summary>
        /// 台号。快速寻单
        /// </summary>
        [Column(StringLength = 150, Position = -1), JsonProperty]
        public string DistributionID { get => DistributionID1; set { if (DistributionID1 != value) { DistributionID1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(DistributionID))); } } }


        /// <summary>
        /// 玩家ID
        /// </summary>
        [DisplayName("台号/客户"), JsonProperty]
        public string CustomerID { get => CustomerID1; set { if (CustomerID1 != value) { CustomerID1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(CustomerID))); } } }

        /// <summary>
        /// 玩家资料库
        /// </summary>
        [AutoGenerateColumn(Ignore = true), Navigate(nameof(ResOrdersRefund.CustomerID))]
        public virtual ResCustomersLite Customers
        {
            get => Customers1; set
            {
                // The static Equals handles null on either side and also counts the same instance
                // as equal, so reassigning the loaded customer raises nothing.
                if (!Equals(Customers1, value))
                {
                    Customers1 = value;
                    OnPropertyChanged(new PropertyChangedEventArgs(nameof(Customers)));
                }
            }
        }

        /// <summary>
        /// 状态
        /// </summary>
        [Column(StringLength = 50, MapType = typeof(string)), DisplayName("状态")]
        [AutoGenerateColumn(Align = Alignment.Center, ShownWithBreakPoint = BreakPoint.ExtraLarge)]
        [JsonProperty]
        public OrderStatus? Status
        {
            get => Status1; set
            {
                // Lifted comparison on the nullable enum: null to a value counts as a change, but
                // null to null does not.
                if (Status1 != value)
                {
                    // The field is assigned before the event so handlers read the new status.
                    Status1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(Status)));
                }
            }
        }

        /// <summary>
        /// 合计
        /// </summary>
        [Column(DbType = "decimal(19,4)"), JsonProperty, DisplayName("合计")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        public decimal? SubTotal { get => SubTotal1; set { if (SubTotal1 != value) { SubTotal1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(SubTotal))); } } }

    }
}
