/*
 * Holds a set of supplier-related values that are serialized to JSON and reported through change
 * notifications. Each property keeps a private backing field, and its setter returns early when
 * the new value equals the old one. As a result, OnPropertyChanged, reached through DataTableBase,
 * fires only on a real change. The static ToString turns any object into JSON, falling back to a
 * default instance for null.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models
{
    /// <summary>
    /// With OptIn serialization, only members marked [JsonProperty] are written or read, so a new
    /// property without that attribute is left out of the JSON. DisableSyncStructure keeps FreeSql
    /// from creating or altering a table for this type during structure sync.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(DisableSyncStructure = true)]
    public class SupplierFjson : DORVOLIO.Models.Dto.DataTableBase
    {
        /// <summary>
        /// The attribute hides these backing fields in the debugger, leaving only the public
        /// properties visible.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _salesProfitRate;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _username;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _pw;
        /// <summary>
        /// Initialized to 启用件, so a new instance reports that value before any assignment.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Enums.suptype功能代码 _suptype = Enums.suptype功能代码.启用件;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _suptypeVIP = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _supCostType = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _supPickUpType = 0;
        /// <summary>
        /// Starts at 100, while the three int? fields above start at 0; none of the four begins as
        /// null.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private double? _supCostRate = 100d;

        [JsonProperty]
        [DisplayName("销售利润率公式")]
        public string Sales_profit_rate
        {
            get => _salesProfitRate;
            set
            {
                // Ordinal comparison is case-sensitive and culture-free: changing "abc" to "ABC"
                // raises the event, while assigning the same text, or null over null, does not.
                if (string.Equals(_salesProfitRate, value, StringComparison.Ordinal)) return;
                _salesProfitRate = value;
                OnPropertyChanged(nameof(Sales_profit_rate));
            }
        }

        [JsonProperty]
        [DisplayName("用户名")]
        public string username
        {
            get => _username;
            set
            {
                if (string.Equals(_username, value, StringComparison.Ordinal)) return;
                _username = value;
                OnPropertyChanged(nameof(username));
            }
        }

        [JsonProperty]
        [DisplayName("密码")]
        public string pw
        {
            get => _pw;
            set
            {
                if (string.Equals(_pw, value, StringComparison.Ordinal)) return;
                _pw = value;
                OnPropertyChanged(nameof(pw));
            }
        }

        [JsonProperty]
        [DisplayName("类型")]
        [Column(MapType = typeof(int))]
        public Enums.suptype功能代码 suptype
        {
            get => _suptype;
            set
            {
                if (_suptype == value) return;
                _suptype = value;
                OnPropertyChanged(nameof(suptype));
            }
        }

        [JsonProperty]
        [DisplayName("VIP类型")]
        public int? suptypeVIP
        {
            get => _suptypeVIP;
            set
            {
                // Nullable.Equals treats two nulls as equal but null and 0 as different, so
                // setting 0 over null still raises the event.
                if (Nullable.Equals(_suptypeVIP, value)) return;
                _suptypeVIP = value;
                OnPropertyChanged(nameof(suptypeVIP));
            }
        }

        [JsonProperty]
        [DisplayName("费用方式")]
        public int? supCostType
        {
            get => _supCostType;
            set
            {
                if (Nullable.Equals(_supCostType, value)) return;
                _supCostType = value;
                OnPropertyChanged(nameof(supCostType));
            }
        }

        [JsonProperty]
        [DisplayName("拣货方式")]
        public int? supPickUpType
        {
            get => _supPickUpType;
            set
            {
                if (Nullable.Equals(_supPickUpType, value)) return;
                _supPickUpType = value;
                OnPropertyChanged(nameof(supPickUpType));
            }
        }

        [JsonProperty]
        [DisplayName("计费比率")]
        public double? supCostRate
        {
            get => _supCostRate;
            set
            {
                if (Nullable.Equals(_supCostRate, value)) return;
                _supCostRate = value;
                OnPropertyChanged(nameof(supCostRate));
            }
        }

        /// <summary>
        /// Static with one parameter, so it sits beside the parameterless instance ToString()
        /// rather than replacing it. Null input serializes a new SupplierFjson, whose JSON includes
        /// suptypeVIP 0 and supCostRate 100.0. Any other object is serialized as it is, whatever
        /// its type.
        /// </summary>
        public static string ToString(object fJsons) => JsonConvert.SerializeObject(fJsons ?? new SupplierFjson());
    }
}
