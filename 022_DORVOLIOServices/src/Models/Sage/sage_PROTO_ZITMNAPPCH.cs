using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Sage
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class sage_PROTO_ZITMNAPPCH
    {
        [JsonProperty]
        public int? CODE { get; set; }
        [JsonProperty]
        public DateTime? UPDDATTIM_0 { get; set; }
        [JsonProperty]
        public string SUBCATEGID_0 { get; set; }
        [JsonProperty]
        public string BARCODE_0 { get; set; }
        [JsonProperty]
        public string USERCODE_0 { get; set; }
        [JsonProperty]
        public string PRODUCTNAME_0 { get; set; }
        [JsonProperty]
        public string PRODUCTNAME_ES { get; set; }
        [JsonProperty]
        public int QTYPERUNIT_0 { get; set; }
        [JsonProperty]
        public decimal UNITSINSTOCK_0 { get; set; }
        [JsonProperty]
        public DateTime ZFECRECEP_0 { get; set; }
        [JsonProperty]
        public string ZESTADO_0 { get; set; }
        [JsonProperty]
        public string ADDINFO_0 { get; set; }
        [JsonProperty]
        public decimal? PRICEPURCHAS_0 { get; set; }
        [JsonProperty]
        public decimal PV_0 { get; set; }
        [JsonProperty]
        public decimal? PMM_0 { get; set; }
        [JsonProperty]
        public decimal? PMG_0 { get; set; }
    }
}
