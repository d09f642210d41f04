using System;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>The payment's own columns that 027's customer payment (FormCustomerPay) writes: date, amount received, remark, discount, amount after it, and the paid documents as JSON.</summary>
    public partial class CustomerPay
    {
        [JsonProperty]
        public DateTime? PayDate { get; set; }
        [JsonProperty]
        public decimal? Receivd { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public float? Discount { get; set; }
        [JsonProperty]
        public decimal? Amount { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
    }
}
