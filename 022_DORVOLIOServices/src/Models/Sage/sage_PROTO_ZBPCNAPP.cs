using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Sage
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class sage_PROTO_ZBPCNAPP
    {
        [JsonProperty]
        public int? CODE { get; set; }
        [JsonProperty]
        public string TIPOTARIFA_0 { get; set; }
        [JsonProperty]
        public string CUSTOMERID_0 { get; set; }
        [JsonProperty]
        public string CUSTOMERNAME_0 { get; set; }
        [JsonProperty]
        public string TEL_0 { get; set; }
        [JsonProperty]
        public string CRN_0 { get; set; }
        [JsonProperty]
        public string ADDRESS_0 { get; set; }
        [JsonProperty]
        public string CITY_0 { get; set; }
        [JsonProperty]
        public int ROWID { get; set; }
        [JsonProperty]
        public string USERPASSW_0 { get; set; }
        [JsonProperty]
        public string MAIL_0 { get; set; }
        [JsonProperty]
        public string COUNTRY_0 { get; set; }
        [JsonProperty]
        public string POSCOD_0 { get; set; }
    }
}
