using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Orders
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int OrderID { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public DateTime? OrderDate { get; set; }
        [JsonProperty]
        public DateTime? OrderTime { get; set; }
        [JsonProperty]
        public string Final { get; set; }
        [JsonProperty]
        public string Status { get; set; }
        [JsonProperty]
        public string Del { get; set; }
        [JsonProperty]
        public int? FacturaID { get; set; }
        [JsonProperty]
        public int? AlbaranID { get; set; }
        [JsonProperty]
        public DateTime? RequiredDate { get; set; }
        [JsonProperty]
        public DateTime? ShippedDate { get; set; }
        [JsonProperty]
        public int? ShipVia { get; set; }
        [JsonProperty]
        public decimal? Freight { get; set; }
        [JsonProperty]
        public string ShipName { get; set; }
        [JsonProperty]
        public string ShipAddress { get; set; }
        [JsonProperty]
        public string ShipCity { get; set; }
        [JsonProperty]
        public string ShipRegion { get; set; }
        [JsonProperty]
        public string ShipPostalCode { get; set; }
        [JsonProperty]
        public string ShipCountry { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public float? Discount { get; set; }
        [JsonProperty]
        public string Employe { get; set; }
        [JsonProperty]
        public DateTime? CloseDate { get; set; }
        [JsonProperty]
        public DateTime? CloseTime { get; set; }
        [JsonProperty]
        public decimal? SubTotal { get; set; }
        [JsonProperty]
        public decimal? ValueAddTax { get; set; }
        [JsonProperty]
        public decimal? Amount { get; set; }
        [JsonProperty]
        public decimal? AccountReceivable { get; set; }
        [JsonProperty]
        public decimal? Receivd { get; set; }
        [JsonProperty]
        public string PayMode { get; set; }
        [JsonProperty]
        public decimal? Cash { get; set; }
        [JsonProperty]
        public decimal? VISA { get; set; }
        [JsonProperty]
        public decimal? PayOthers { get; set; }
        [JsonProperty]
        public decimal? Vouchers { get; set; }
        [JsonProperty]
        public int? VouchersID { get; set; }
        [JsonProperty]
        public DateTime? LimitDate { get; set; }
        [JsonProperty]
        public bool? TaxInclude { get; set; }
        [JsonProperty]
        public bool? MakeVoucher { get; set; }
        [JsonProperty]
        public int? CustomerID { get; set; }
        [JsonProperty]
        public decimal? Profits { get; set; }
        [JsonProperty]
        public decimal? TaxC { get; set; }
        [JsonProperty]
        public decimal? PriceBase { get; set; }
        [JsonProperty]
        public decimal? PriceIncTax { get; set; }
        [JsonProperty]
        public decimal? AttachTax { get; set; }
        /// <summary>What is still to pay (SubTotal less Receivd): the lists compute it; the table has no such column.</summary>
        [JsonProperty, Column(IsIgnore = true)]
        public decimal? NeedPay { get; set; }
        [JsonProperty]
        public int? FacturaID2 { get; set; }
        [JsonProperty]
        public int? FacturaID3 { get; set; }
        [JsonProperty]
        public int? TaxType { get; set; }
        [JsonProperty]
        public decimal? Bank { get; set; }
        [JsonProperty]
        public int? OrderType { get; set; }
        [JsonProperty]
        public string SalesMan { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
        [JsonProperty]
        public decimal? ED { get; set; }
        [JsonProperty]
        public decimal? EDInc { get; set; }
        [JsonProperty]
        public decimal? EDGProfits { get; set; }
        [JsonProperty]
        public decimal? DGProfits { get; set; }
        [JsonProperty]
        public decimal? DG { get; set; }
        [JsonProperty]
        public decimal? ETotal { get; set; }
        [JsonProperty]
        public decimal? ECTotal { get; set; }
        [JsonProperty]
        public double? DiscountII { get; set; }
        [JsonProperty]
        public int? MiniOrderId { get; set; }
        [JsonProperty]
        public string PostalCode { get; set; }
        [JsonProperty]
        public string FreePosRemark { get; set; }
        [JsonProperty]
        public string FreePosUserName { get; set; }
        [JsonProperty]
        public string UUID { get; set; }
        [JsonProperty]
        public string sn { get; set; }
        [JsonProperty]
        public int? ReserveID { get; set; }
        [JsonProperty]
        public int? PickupManID { get; set; }
        [JsonProperty]
        public int? Employee2ID { get; set; }
        [JsonProperty]
        public int? SalesManID { get; set; }
        [JsonProperty]
        public double? size { get; set; }
        [JsonProperty]
        public string ShipType { get; set; }
        [JsonProperty]
        public string PaymentType { get; set; }
        [JsonProperty]
        public string ticketInfo { get; set; }
        [JsonProperty]
        public int? Type19 { get; set; }
        [JsonProperty]
        public string EInvoiceUUID { get; set; }
        [JsonProperty]
        public string EInvoiceNumber { get; set; }
    }
}
