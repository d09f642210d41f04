/*
 * Maps a lightweight view of the Products table holding the identity key, bar code, user code,
 * name and stock count, with structure sync turned off for the table. Each setter returns early
 * when the value equals the backing field. Otherwise it stores the value and calls
 * OnPropertyChanged with the property's name, so listeners fire only on real changes.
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
    /// app相关
    /// </summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsNameOnly : DataTableBase
    {
        /// <summary>
        /// Nullable, so a missing stock value stays null rather than becoming 0. The N0 format
        /// shows it as a whole number, so 12.6 is displayed as 13.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private double? unitsInStock;

        /// <summary>
        /// 库存
        /// </summary>
        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center), JsonProperty, Column(Position = 17), DisplayName("库存")]
        public double? UnitsInStock
        {
            get => this.unitsInStock;
            set
            {
                // Comparing double? values treats null as equal to null, so clearing an already
                // empty stock raises nothing.
                if (this.unitsInStock == value)
                {
                    return;
                }

                this.unitsInStock = value;
                this.OnPropertyChanged(nameof(this.UnitsInStock));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int productID;

        /// <summary>
        /// IsIdentity marks this as a database-generated key, so FreeSql leaves it out of inserts
        /// and the key is assigned by the database.
        /// </summary>
        [JsonProperty, ColumnAttribute(IsIdentity = true)]
        public int ProductID
        {
            get => productID;
            set
            {
                if (productID == value)
                {
                    return;
                }

                productID = value;
                this.OnPropertyChanged(nameof(this.ProductID));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string barCode;

        /// <summary>
        /// The bar code column is limited to 128 characters, the same limit used for UserCode.
        /// </summary>
        [JsonProperty, ColumnAttribute(StringLength = 128), DisplayName("条码")]
        public string BarCode
        {
            get => barCode;
            set
            {
                if (barCode == value)
                {
                    return;
                }

                barCode = value;
                this.OnPropertyChanged(nameof(this.BarCode));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string userCode;

        [JsonProperty, ColumnAttribute(StringLength = 128), DisplayName("编号")]
        public string UserCode
        {
            get => userCode;
            set
            {
                if (userCode == value)
                {
                    return;
                }

                userCode = value;
                this.OnPropertyChanged(nameof(this.UserCode));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string productName;

        /// <summary>
        /// No ColumnAttribute is given, so FreeSql maps the name by property name with its default
        /// string settings.
        /// </summary>
        [JsonProperty, DisplayName("品名")]
        public string ProductName
        {
            get => productName;
            set
            {
                if (productName == value)
                {
                    return;
                }

                productName = value;
                this.OnPropertyChanged(nameof(this.ProductName));
            }
        }
    }
}
