/*
 * Bindable line that pairs an option ID with a dish name, a local dish name, a quantity and a unit
 * price. Each setter ignores a value equal to the stored one; otherwise it stores the value and
 * raises OnPropertyChanged with the matching cd member. Grids built from the AutoGenerateColumn
 * settings therefore refresh only on real edits, and subclasses add their own fields in the same
 * pattern.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
    public class MultiSelectItem : DataTableBase
    {
        /// <summary>
        /// Hidden and read-only in generated forms, so users never edit the row key.
        /// </summary>
        [AutoGenerateColumn(Order = -1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [JsonProperty]
        public int ID
        {
            get => id;
            set
            {
                if (id == value) return;
                id = value;
                OnPropertyChanged(cd.ID);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int id;

        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("附加商品号")]
        public int OptionID
        {
            get => optionID;
            set
            {
                if (optionID == value) return;
                optionID = value;
                OnPropertyChanged(cd.OptionID);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int optionID;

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
        /// Ignored by FreeSql, so this name is never read from or written to the database. It is
        /// carried only in memory and in JSON.
        /// </summary>
        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("菜品")]
        public string ProductLocalName
        {
            get => productLocalName;
            set
            {
                if (string.Equals(productLocalName, value, global::System.StringComparison.Ordinal)) return;
                productLocalName = value;
                OnPropertyChanged(cd.ProductLocalName);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string productLocalName;

        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center)]
        [JsonProperty]
        [DisplayName("数量")]
        public int Quantity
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
        /// Stored with four decimals but shown with two: 12.3456 is kept in full and displayed as
        /// 12.35.
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [DisplayName("单价")]
        public decimal UnitPrice
        {
            get => unitPrice;
            set
            {
                // decimal.Equals compares value, not scale, so setting 5.00m over 5.0m counts as
                // no change and raises nothing.
                if (decimal.Equals(unitPrice, value)) return;
                unitPrice = value;
                OnPropertyChanged(cd.UnitPrice);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal unitPrice;
    }
}
