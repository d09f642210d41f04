using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>The issuer's details (from InvoiceSerialInfo) the sale copies onto the order's invoice numbers.</summary>
    public partial class InvoiceSerial
    {
        [JsonProperty]
        public string InvoiceTitle { get; set; }
        [JsonProperty]
        public string InvoiceTitle2 { get; set; }
        [JsonProperty]
        public string TaxNumber { get; set; }
        [JsonProperty]
        public string Address { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Region { get; set; }
        [JsonProperty]
        public string PostalCode { get; set; }
        [JsonProperty]
        public string Phone { get; set; }
    }
}
