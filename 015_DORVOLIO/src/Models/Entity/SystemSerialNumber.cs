/*
 * Holds one row of system serial-number counters: nine nullable integers plus an identity key.
 * Every setter returns early when the new value equals the current one. Otherwise it stores the
 * value and calls OnPropertyChanged from DataTableBase with the property's name, so listeners hear
 * only real changes. Opt-in JSON serializes exactly the ten members marked JsonProperty.
 */
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 系统流水号
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class SystemSerialNumber : DataTableBase
    {
        /// <summary>
        /// The backing fields are plain storage; the class never increments or resets a counter
        /// itself and only records whatever value is assigned.
        /// </summary>
        private int id;
        /// <summary>
        /// Each S counter is nullable, so a counter that was never set reads as null rather than 0;
        /// assigning null to a null counter counts as equal and raises no notification.
        /// </summary>
        private int? s0;
        private int? s1;
        private int? s2;
        private int? s3;
        private int? s4;
        private int? s5;
        private int? s6;
        /// <summary>
        /// R0 and R1 follow the same pattern as the S counters.
        /// </summary>
        private int? r0;
        private int? r1;

        /// <summary>
        /// 主键
        /// </summary>
        [Column(IsIdentity = true)]
        [JsonProperty]
        public int ID { get => id; set { if (id == value) return; id = value; OnPropertyChanged(nameof(ID)); } }
        /// <summary>
        /// 收货流水号
        /// </summary>
        [JsonProperty]
        public int? S0 { get => s0; set { if (s0 == value) return; s0 = value; OnPropertyChanged(nameof(S0)); } }
        /// <summary>
        /// 拣货流水号
        /// </summary>
        [JsonProperty]
        public int? S1 { get => s1; set { if (s1 == value) return; s1 = value; OnPropertyChanged(nameof(S1)); } }
        /// <summary>
        /// 采购退货申请流水号
        /// </summary>
        [JsonProperty]
        public int? S2 { get => s2; set { if (s2 == value) return; s2 = value; OnPropertyChanged(nameof(S2)); } }
        /// <summary>
        /// 调出流水号
        /// </summary>
        [JsonProperty]
        public int? S3 { get => s3; set { if (s3 == value) return; s3 = value; OnPropertyChanged(nameof(S3)); } }
        /// <summary>
        /// 调拨流水号
        /// </summary>
        [JsonProperty]
        public int? S4 { get => s4; set { if (s4 == value) return; s4 = value; OnPropertyChanged(nameof(S4)); } }
        /// <summary>
        /// 后台导入流水号
        /// </summary>
        [JsonProperty]
        public int? S5 { get => s5; set { if (s5 == value) return; s5 = value; OnPropertyChanged(nameof(S5)); } }
        /// <summary>
        /// 采购退货单流水号
        /// </summary>
        [JsonProperty]
        public int? S6 { get => s6; set { if (s6 == value) return; s6 = value; OnPropertyChanged(nameof(S6)); } }
        /// <summary>
        /// 正常交班
        /// </summary>
        [JsonProperty]
        public int? R0 { get => r0; set { if (r0 == value) return; r0 = value; OnPropertyChanged(nameof(R0)); } }
        /// <summary>
        /// 注销交班
        /// </summary>
        [JsonProperty]
        public int? R1 { get => r1; set { if (r1 == value) return; r1 = value; OnPropertyChanged(nameof(R1)); } }
    }
}
