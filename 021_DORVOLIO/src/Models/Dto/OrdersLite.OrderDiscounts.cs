using DORVOLIO.Models.Entity;
using FreeSql.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>The order's extra discounts (折上折 I/II) while the sale edits it; saved on their own (OrderDiscount).</summary>
    public partial class OrdersLite
    {
        [Column(IsIgnore = true)]
        public OrderDiscount OrderDiscounts { get; set; }
    }
}
