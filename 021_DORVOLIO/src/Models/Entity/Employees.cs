using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Employees
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int EmployeeID { get; set; }
        [JsonProperty]
        public string LastName { get; set; }
        [JsonProperty]
        public string FirstName { get; set; }
        [JsonProperty]
        public string Title { get; set; }
        [JsonProperty]
        public string TitleOfCourtesy { get; set; }
        [JsonProperty]
        public DateTime? BirthDate { get; set; }
        [JsonProperty]
        public DateTime? HireDate { get; set; }
        [JsonProperty]
        public string Address { get; set; }
        [JsonProperty]
        public string City { get; set; }
        [JsonProperty]
        public string Region { get; set; }
        [JsonProperty]
        public string PostalCode { get; set; }
        [JsonProperty]
        public string Country { get; set; }
        [JsonProperty]
        public string HomePhone { get; set; }
        [JsonProperty]
        public string Extension { get; set; }
        [JsonProperty]
        public string Notes { get; set; }
        [JsonProperty]
        public int? ReportsTo { get; set; }
    }
}
