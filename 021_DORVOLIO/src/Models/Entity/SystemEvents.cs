using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class SystemEvents
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string AssociationTable { get; set; }
        [JsonProperty]
        public DORVOLIO.Enums.事件类型 EventsType { get; set; }
        [JsonProperty]
        public DateTime? EventsDate { get; set; }
        [JsonProperty]
        public string Result { get; set; }
    }
}
