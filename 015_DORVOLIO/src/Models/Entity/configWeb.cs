/*
 * Describes a configuration record with a key, display name, value, type, flag and group, in two
 * shapes over the same configWeb table. In configWeb each property keeps a backing field. Its
 * setter compares the new value with the stored one and calls the inherited OnPropertyChanged only
 * when they differ, so listeners hear only about real changes. The opt-in JsonObject setting means
 * only members marked JsonProperty are serialized. configWebLite maps just keyname and kevalue
 * from that table and strips a prefix from keys when they are read.
 */
namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 表configWeb实体类.
    /// </summary>
    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
    public class configWeb : DORVOLIO.Models.Dto.DataTableBase
    {
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private int _id;

        /// <summary>
        /// key.
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(IsIdentity = true)]
        public int ID
        {
            get => this._id;
            set
            {
                // Returning early on an equal value keeps OnPropertyChanged from firing when the
                // same ID is assigned again.
                if (this._id == value)
                    return;
                
                this._id = value;
                this.OnPropertyChanged(nameof(this.ID));
            }
        }

        /// <summary>
        /// Starts as false rather than null, so a new record reads false in bitOnly until it is
        /// set.
        /// </summary>
        private bool? _bitOnly = false;

        /// <summary>
        /// key.
        /// </summary>
        [System.ComponentModel.DisplayName("Key")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        public string keyname
        {
            get => this._keyname;
            set
            {
                // Ordinal comparison treats values that differ only in case, such as "Title" and
                // "title", as a change and raises the notification, while two nulls count as
                // equal.
                if (string.Equals(this._keyname, value, System.StringComparison.Ordinal))
                    return;
                
                this._keyname = value;
                this.OnPropertyChanged(nameof(this.keyname));
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private string _keyname;

        /// <summary>
        /// 描述.
        /// </summary>
        [System.ComponentModel.DisplayName("名称")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        public string Descr
        {
            get => this._descr;
            set
            {
                if (string.Equals(this._descr, value, System.StringComparison.Ordinal))
                    return;
                
                this._descr = value;
                this.OnPropertyChanged(nameof(this.Descr));
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private string _descr;

        /// <summary>
        /// 值.
        /// </summary>
        [System.ComponentModel.DisplayName("设置值")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 3000)]
        public string kevalue
        {
            get => this._kevalue;
            set
            {
                if (string.Equals(this._kevalue, value, System.StringComparison.Ordinal))
                    return;
                
                this._kevalue = value;
                this.OnPropertyChanged(nameof(this.kevalue));
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private string _kevalue;

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private EnumsRes.KeyType _keyType;

        /// <summary>
        /// 类型.
        /// </summary>
        [System.ComponentModel.DisplayName("类型")]
        [Newtonsoft.Json.JsonProperty]
        public EnumsRes.KeyType KeyType
        {
            get => this._keyType;
            set
            {
                if (this._keyType == value)
                    return;
                
                this._keyType = value;
                this.OnPropertyChanged(nameof(this.KeyType));
            }
        }

        /// <summary>
        /// 数字.
        /// </summary>
        [System.ComponentModel.DisplayName("数字")]
        [Newtonsoft.Json.JsonProperty]
        public bool? bitOnly
        {
            // The getter never returns null: a stored null reads as false, so callers see only
            // true or false even though the type is nullable.
            get => this._bitOnly.GetValueOrDefault();
            set
            {
                // Compares the raw stored value rather than the getter result, so null and false
                // count as different here.
                if (System.Nullable.Equals(this._bitOnly, value))
                    return;
                
                this._bitOnly = value;
                this.OnPropertyChanged(nameof(this.bitOnly));
            }
        }

        /// <summary>
        /// Defaults to an empty string, so an unset group reads as empty rather than null.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private string _keyGroup = "";

        /// <summary>
        /// 分组.
        /// </summary>
        [System.ComponentModel.DisplayName("分组")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        public string keyGroup
        {
            get => this._keyGroup;
            set
            {
                if (string.Equals(this._keyGroup, value, System.StringComparison.Ordinal))
                    return;
                
                this._keyGroup = value;
                this.OnPropertyChanged(nameof(this.keyGroup));
            }
        }
    }

    /// <summary>
    /// Maps to the same configWeb table with DisableSyncStructure, so the ORM does not create or
    /// alter the table from this narrower class and maps only the two columns declared here.
    /// </summary>
    [FreeSql.DataAnnotations.Table(Name = "configWeb", DisableSyncStructure = true)]
    public class configWebLite
    {
        /// <summary>
        /// key.
        /// </summary>
        [System.ComponentModel.DisplayName("Key")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        public string keyname
        {
            // Removes every "T-" in the stored key, not just a leading one: "T-Site" reads as
            // "Site" and "AT-T-x" as "Ax", while a null key stays null through the
            // null-conditional call.
            get => this._keyname?.Replace("T-", "");
            // The setter stores the value unchanged, so the prefix is stripped only on read.
            set => this._keyname = value;
        }

        private string _keyname;

        /// <summary>
        /// 值.
        /// </summary>
        [System.ComponentModel.DisplayName("设置值")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 3000)]
        public string kevalue { get; set; }
    }
}
