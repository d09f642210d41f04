using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Sage
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class sage_Categories
    {
        [JsonProperty]
        public string CategoryID { get; set; }
        [JsonProperty]
        public string CategoryName { get; set; }
        [JsonProperty]
        public string CategoryName2 { get; set; }
        [JsonProperty]
        public string CategoryNameES { get; set; }
        [JsonProperty]
        public string CategoryName2ES { get; set; }
        [JsonProperty]
        public string Description { get; set; }
        [JsonProperty]
        public string type1 { get; set; }
        [JsonProperty]
        public string Reserve_function { get; set; }
    }
}
