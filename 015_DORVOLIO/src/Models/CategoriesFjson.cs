/*
 * Holds twelve nullable whole-number values, DG1 to DG8 and EDG1 to EDG4, and writes them as JSON.
 * FreeSql's table sync is turned off for this type. Each getter turns an unset value into 0, so
 * the JSON never carries null for these members. The static ToString turns any object into JSON,
 * and uses a default instance when it is given null.
 */
using Newtonsoft.Json;
using FreeSql.DataAnnotations;
using System.ComponentModel;

namespace DORVOLIO.Models
{
    /// <summary>
    /// Opt-in mode writes only members marked JsonProperty, so the private backing fields never
    /// appear in the JSON. DisableSyncStructure stops FreeSql from creating or altering a table
    /// from this class.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(DisableSyncStructure = true)]
    public class CategoriesFjson
    {
        private int? _DG1;
        private int? _DG2;
        private int? _DG3;
        private int? _DG4;
        private int? _DG5;
        private int? _DG6;
        private int? _DG7;
        private int? _DG8;
        private int? _EDG1;
        private int? _EDG2;
        private int? _EDG3;
        private int? _EDG4;

        /// <summary>
        /// The type stays int?, but the getter reads an unset or null value back as 0. For example,
        /// after DG1 = null, reading DG1 gives 0. The same rule holds for all twelve properties.
        /// </summary>
        [JsonProperty, DisplayName("组1")] public int? DG1 { get => _DG1 ?? 0; set => _DG1 = value; }
        [JsonProperty] public int? DG2 { get => _DG2 ?? 0; set => _DG2 = value; }
        [JsonProperty] public int? DG3 { get => _DG3 ?? 0; set => _DG3 = value; }
        [JsonProperty] public int? DG4 { get => _DG4 ?? 0; set => _DG4 = value; }
        [JsonProperty] public int? DG5 { get => _DG5 ?? 0; set => _DG5 = value; }
        [JsonProperty] public int? DG6 { get => _DG6 ?? 0; set => _DG6 = value; }
        [JsonProperty] public int? DG7 { get => _DG7 ?? 0; set => _DG7 = value; }
        [JsonProperty] public int? DG8 { get => _DG8 ?? 0; set => _DG8 = value; }
        [JsonProperty] public int? EDG1 { get => _EDG1 ?? 0; set => _EDG1 = value; }
        [JsonProperty] public int? EDG2 { get => _EDG2 ?? 0; set => _EDG2 = value; }
        [JsonProperty] public int? EDG3 { get => _EDG3 ?? 0; set => _EDG3 = value; }
        [JsonProperty] public int? EDG4 { get => _EDG4 ?? 0; set => _EDG4 = value; }


        /// <summary>
        /// This is a static overload taking one argument, so it does not replace object.ToString().
        /// It turns whatever object it is given into JSON, not only this class. For null it writes
        /// a new instance, whose twelve values all come out as 0.
        /// </summary>
        public static string ToString(object fJsons) => JsonConvert.SerializeObject(fJsons ?? new CategoriesFjson()); ///转为string格式
    }
}
