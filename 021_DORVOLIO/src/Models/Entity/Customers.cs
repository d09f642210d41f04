using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Customers
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int CustomerID { get; set; }
        [JsonProperty]
        public string CompanyName { get; set; }
        [JsonProperty]
        public string ContactName { get; set; }
        [JsonProperty]
        public string Address { get; set; }
        [JsonProperty]
        public string AddressNumber { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Region { get; set; }
        [JsonProperty]
        public string PostalCode { get; set; }
        [JsonProperty]
        public string Phone { get; set; }
        [JsonProperty]
        public string Fax { get; set; }
        [JsonProperty]
        public decimal? ConsumerOnOrder { get; set; }
        [JsonProperty]
        public decimal? ConsumerOnPurchase { get; set; }
        [JsonProperty]
        public string Remark { get; set; }
        [JsonProperty]
        public DateTime? LastPurchaseDate { get; set; }
        [JsonProperty]
        public int? PayDays { get; set; }
        [JsonProperty]
        public decimal? Prepaid { get; set; }
        [JsonProperty]
        public string HomePage { get; set; }
        [JsonProperty]
        public string TaxNumber { get; set; }
        [JsonProperty]
        public bool? Order { get; set; }
        [JsonProperty]
        public bool? AttachTax { get; set; }
        [JsonProperty]
        public int? TaxType { get; set; }
        [JsonProperty]
        public int? Discount { get; set; }
        // Computed by the database (Prepaid - ConsumerOnOrder): an insert or update may not name it.
        [JsonProperty, Column(CanInsert = false, CanUpdate = false)]
        public decimal? Account_Status { get; set; }
        [JsonProperty]
        public int? PriceType { get; set; }
        [JsonProperty]
        public string VIPID { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public DateTime? Birthday { get; set; }
        [JsonProperty]
        public DateTime? UseBirthdayGift { get; set; }
        [JsonProperty]
        public string email { get; set; }
        [JsonProperty]
        public string Address2 { get; set; }
        [JsonProperty]
        public string Address3 { get; set; }
        [JsonProperty]
        public string Address4 { get; set; }
        [JsonProperty]
        public string fjson { get; set; }
        [JsonProperty]
        public string emailAtt { get; set; }
        [JsonProperty]
        public string email2 { get; set; }
        [JsonProperty]
        public string Country { get; set; }
        /// <summary>The customer's own code and second (delivery) address (FormMiniOrderEdit).</summary>
        [JsonProperty]
        public string UUID { get; set; }
        [JsonProperty]
        public string CompanyNameII { get; set; }
        [JsonProperty]
        public string PhoneII { get; set; }
        [JsonProperty]
        public string AddressII { get; set; }
        [JsonProperty]
        public string AddressNumberII { get; set; }
        [JsonProperty]
        public string AddressFloorRoomII { get; set; }
        [JsonProperty]
        public string CityII { get; set; }
        [JsonProperty]
        public string RegionII { get; set; }
        [JsonProperty]
        public string PostalCodeII { get; set; }
        [JsonProperty]
        public string CountryII { get; set; }
        [JsonProperty]
        public string TaxNumberII { get; set; }
        [JsonProperty]
        public string TaxNumber2 { get; set; }
        [JsonProperty]
        public string TaxNumberAtt { get; set; }
        [JsonProperty]
        public DateTime? VipExpDate { get; set; }
        [JsonProperty]
        public string field1 { get; set; }
        [JsonProperty]
        public string field2 { get; set; }
        [JsonProperty]
        public string field3 { get; set; }
        [JsonProperty]
        public bool? hide { get; set; }
        [JsonProperty]
        public bool? app { get; set; }
        [JsonProperty]
        public string username { get; set; }
        [JsonProperty]
        public string pw { get; set; }
    }
}
