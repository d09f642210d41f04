/*
 * Bindable row holding a code, a dish name, a quantity and a remark. Each setter ignores a value
 * equal to the stored one; otherwise it stores the value and raises OnPropertyChanged with the
 * matching cd member, so generated grid columns refresh only on real edits.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
    public class LabelPrintDto : DataTableBase
    {
        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("编号")]
        public string UserCode
        {
            get => userCode;
            set
            {
                if (string.Equals(userCode, value, global::System.StringComparison.Ordinal)) return;
                userCode = value;
                OnPropertyChanged(cd.UserCode);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string userCode;

        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("菜品")]
        public string ProductName
        {
            get => productName;
            set
            {
                if (string.Equals(productName, value, global::System.StringComparison.Ordinal)) return;
                productName = value;
                OnPropertyChanged(cd.ProductName);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string productName;

        /// <summary>
        /// The new modifier hides an inherited Quantity member, so code holding this object as a
        /// DataTableBase reaches the base member, not this int. N0 shows a centered whole number
        /// with group separators, for example 1200 as 1,200.
        /// </summary>
        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center)]
        [JsonProperty]
        [Column(DbType = "numeric(18,2)")]
        [DisplayName("数量")]
        public new int Quantity
        {
            get => quantity;
            set
            {
                if (quantity == value) return;
                quantity = value;
                OnPropertyChanged(cd.Quantity);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int quantity;

        /// <summary>
        /// A StringLength of -1 makes FreeSql map the remark to an unbounded text column rather
        /// than a length-limited one.
        /// </summary>
        [JsonProperty]
        [Column(StringLength = -1)]
        [DisplayName("备注")]
        public string Remark
        {
            get => remark;
            set
            {
                if (string.Equals(remark, value, global::System.StringComparison.Ordinal)) return;
                remark = value;
                OnPropertyChanged(cd.Remark);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string remark;
    }
}
