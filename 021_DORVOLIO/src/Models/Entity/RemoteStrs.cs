using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 多点数据: the other shops' servers (RemoteStrs table).
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public partial class RemoteStrs
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public string Name { get; set; }
        [JsonProperty]
        public double? DDNS { get; set; }
        [JsonProperty]
        public string SQL { get; set; }
    }
}
