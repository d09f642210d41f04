/*
 * Defines a log row for sync activity, stored by FreeSql and serialized with Newtonsoft.Json,
 * where only properties marked JsonProperty reach the JSON output.
 */
using System;

namespace DORVOLIO.Models.SyncDB
{
    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
    public class SyncLogEntry
    {

        /// <summary>
        /// Left out of JSON because serialization is opt-in and this property has no JsonProperty.
        /// </summary>
        public Guid id { get; set; }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(200)")]
        public string department { get; set; }
        [Newtonsoft.Json.JsonProperty] 
        public DateTime? date { get; set; }
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(2000)")]
        public string remark { get; set; }

    }
}
