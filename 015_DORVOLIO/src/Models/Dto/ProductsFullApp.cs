/*
 * Maps an extended view of the Products table, adding six optional prices, a per-unit quantity, a
 * storage location and two yes/no flags on top of ProductsBaseRes2. Each setter compares the
 * incoming value with its backing field and returns early when they are equal. Otherwise it stores
 * the value and reports the change through a base-class call, so assigning the same value again
 * raises nothing. FreeSql reads the column attributes for mapping, with structure sync turned off
 * for this table. Newtonsoft.Json serializes the members marked JsonProperty, and every
 * AutoGenerateColumn here sets Visible = false, so BootstrapBlazor tables hide these columns by
 * default.
 */
using DORVOLIO.Models;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// app相関
    /// </summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsFullApp : ProductsBaseRes2
    {
        /// <summary>
        /// Price fields 3 and 4 start at 0, while 5 to 8 start null, so a new instance reports 0
        /// for the first two and null for the rest until they are assigned.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? unitPrice3 = 0M;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? unitPrice4 = 0M;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? unitPrice5;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? unitPrice6;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? unitPrice7;
        /// <summary>
        /// The price columns are stored as decimal(19,4), keeping four decimal places, while the N2
        /// format shows only two, so 12.3456 is displayed as 12.35 but stored in full.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? unitPrice8;

        /// <summary>
        /// 售价3
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 9, Visible = false), JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", Position = 9), DisplayName("售价3")]
        public decimal? UnitPrice3
        {
            get => unitPrice3;
            set
            {
                // Lifted decimal? equality treats null as equal to null and 0 as different from
                // null. Decimal comparison ignores scale, so assigning 1.50 over a stored 1.5
                // keeps the old value and raises no notification.
                if (unitPrice3 == value)
                {
                    return;
                }

                unitPrice3 = value;
                // The notification is raised only after the field holds the new value, so a
                // listener that reads the property sees the updated price.
                this.OnPropertyChanged(nameof(this.UnitPrice3));
            }
        }

        /// <summary>
        /// 售价4
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 10, Visible = false), JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", Position = 10), DisplayName("售价4")]
        public decimal? UnitPrice4
        {
            get => unitPrice4;
            set
            {
                if (unitPrice4 == value)
                {
                    return;
                }

                unitPrice4 = value;
                this.OnPropertyChanged(nameof(this.UnitPrice4));
            }
        }

        /// <summary>
        /// 售价5
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 11, Visible = false), JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", Position = 11), DisplayName("售价5")]
        public decimal? UnitPrice5
        {
            get => unitPrice5;
            set
            {
                if (unitPrice5 == value)
                {
                    return;
                }

                unitPrice5 = value;
                this.OnPropertyChanged(nameof(this.UnitPrice5));
            }
        }

        /// <summary>
        /// 售价6
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 12, Visible = false), JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", Position = 12), DisplayName("售价6")]
        public decimal? UnitPrice6
        {
            get => unitPrice6;
            set
            {
                if (unitPrice6 == value)
                {
                    return;
                }

                unitPrice6 = value;
                this.OnPropertyChanged(nameof(this.UnitPrice6));
            }
        }

        /// <summary>
        /// 售价7
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 13, Visible = false), JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", Position = 13), DisplayName("售价7")]
        public decimal? UnitPrice7
        {
            get => unitPrice7;
            set
            {
                if (unitPrice7 == value)
                {
                    return;
                }

                unitPrice7 = value;
                this.OnPropertyChanged(nameof(this.UnitPrice7));
            }
        }

        /// <summary>
        /// 售价8
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 14, Visible = false), JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", Position = 14), DisplayName("售价8")]
        public decimal? UnitPrice8
        {
            get => unitPrice8;
            set
            {
                if (unitPrice8 == value)
                {
                    return;
                }

                unitPrice8 = value;
                this.OnPropertyChanged(nameof(this.UnitPrice8));
            }
        }

        /// <summary>
        /// Starts at 1 so a fresh product counts as one unit per pack.
        /// </summary>
        private int quantityPerUnit = 1;

        /// <summary>
        /// 小包
        /// </summary>
        [AutoGenerateColumn(Visible = false, Order = -1), JsonProperty, ColumnAttribute(Position = 4), DisplayName("小包")]
        public int QuantityPerUnit
        {
            get
            {
                // A stored 0 is read as 1, so callers never receive 0 from the getter. Negative
                // values are not changed and are returned as stored.
                return this.quantityPerUnit == 0 ? 1 : this.quantityPerUnit;
            }
            set
            {
                // The check uses the raw field, not the getter. If the field holds 0 (read as 1),
                // assigning 1 still passes and stores 1. If the field holds 1, assigning 0 stores
                // 0 but the getter still returns 1.
                if (this.quantityPerUnit == value)
                {
                    return;
                }

                // Unlike the other properties, storing and notifying are both left to the base
                // SetProperty, which receives the field by reference.
                base.SetProperty(ref this.quantityPerUnit, value);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string storageLocation;

        /// <summary>
        /// 存放位置
        /// </summary>
        [AutoGenerateColumn(TextEllipsis = true, ShowTips = true, Visible = false, Order = -2), JsonProperty, ColumnAttribute(StringLength = 100), DisplayName("存放位置")]
        public string StorageLocation
        {
            // The column is limited to 100 characters, and the generated table cell truncates long
            // text with an ellipsis and shows the full value in a tooltip.
            get => storageLocation;
            set
            {
                if (storageLocation == value)
                {
                    return;
                }

                storageLocation = value;
                this.OnPropertyChanged(nameof(this.StorageLocation));
            }
        }

        /// <summary>
        /// MapType = typeof(int) on the property stores this flag as an integer column, and the
        /// default 否 maps to 0.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Enum启用状态 option6 = Enum启用状态.否;

        /// <summary>
        /// App隐藏
        /// </summary>
        [AutoGenerateColumn(Visible = false, Order = -1), JsonProperty, ColumnAttribute(MapType = typeof(int)), DisplayName("App隐藏")]
        public Enum启用状态 Option6
        {
            get => option6;
            set
            {
                if (option6 == value)
                {
                    return;
                }

                option6 = value;
                this.OnPropertyChanged(nameof(this.Option6));
            }
        }

        /// <summary>
        /// Uses the same 否/是 enum and integer mapping as Option6, and also starts at 否.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Enum启用状态 option7 = Enum启用状态.否;

        /// <summary>
        /// 批发
        /// </summary>
        [AutoGenerateColumn(Visible = false, Order = -1), JsonProperty, ColumnAttribute(MapType = typeof(int)), DisplayName("批发")]
        public Enum启用状态 Option7
        {
            get => option7;
            set
            {
                if (option7 == value)
                {
                    return;
                }

                option7 = value;
                this.OnPropertyChanged(nameof(this.Option7));
            }
        }

        /// <summary>
        /// Neither member has an explicit value, so 否 is 0 and 是 is 1, and these are the integers
        /// written to the int-mapped columns.
        /// </summary>
        public enum Enum启用状态
        {
            否,
            是
        }
    }
}
