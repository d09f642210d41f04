/*
 * Describes one file sync record as a FreeSql table row, holding the department path, file name
 * and path, pre-sync version, wave and sync time. Serialization is opt-in, so only properties
 * marked JsonProperty appear in JSON.
 */
using System;

namespace DORVOLIO.Models.SyncDB
{
    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
    public class SyncRecord
    {

        /// <summary>
        /// Has no JsonProperty, so the key is stored in the database but stays out of serialized
        /// output.
        /// </summary>
        public Guid id { get; set; }

        /// <summary>
        /// fullpath by department
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(128)")]
        public string fulldpname { get; set; }
        //路径:部门
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(200)")]
        public string department { get; set; }
        /// <summary>
        /// 文件同步前的版本号
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(128)")]
        public string rev { get; set; }
        /// <summary>
        /// 文件名
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(128)")]
        public string name { get; set; }   
        /// <summary>
        /// The column type allows up to 400 characters, wider than the 128 allowed for the file
        /// name.
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(400)")]
        public string path { get; set; } 
        /// <summary>
        /// 波次
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "nvarchar(128)")]
        public string plan { get; set; }
        /// <summary>
        /// 同步修改时间
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        public DateTime? syncDate { get; set; }
    }
}
