using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Sage
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class sage_PROTO_ZSOHNAPP_Dto
    {
        [JsonProperty]
        public int? CODE { get; set; }
        [JsonProperty]
        public string APPORDERID { get; set; }
    }
}
