/*
 * Maps the same Products view as the name-only DTO, with the identity key, bar code, user code,
 * name and stock. It adds a UnitPrice that FreeSql does not map, while JSON still carries it. Each
 * setter skips equal values; for a change it stores the value and then calls OnPropertyChanged
 * with the property's name. The table attribute turns off structure sync, so FreeSql does not
 * create or alter Products from this class.
 */
using DORVOLIO.Models;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Dto
{
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsNameOnly2 : DataTableBase
    {
        /// <summary>
        /// Non-nullable, so the price defaults to 0 and can never be null.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal unitPrice;

        /// <summary>
        /// 售价
        /// </summary>
        [JsonProperty, ColumnAttribute(DbType = "decimal(19,4)", IsIgnore = true), DisplayName("售价")]
        public decimal UnitPrice
        {
            // IsIgnore = true makes FreeSql skip this column, so a query never fills it. It stays
            // 0 unless other code sets it, and it is still serialized because it carries
            // JsonProperty.
            get => unitPrice;
            set
            {
                if (unitPrice == value)
                {
                    return;
                }

                unitPrice = value;
                this.OnPropertyChanged(nameof(this.UnitPrice));
            }
        }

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
                // A null stock and a stored 0 count as different, so changing null to 0 updates
                // the field and raises a notification.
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
        /// Database-generated identity key, as in the name-only DTO, so FreeSql does not send it on
        /// insert.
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
        /// Has no column attribute, so the name column uses FreeSql's default mapping by property
        /// name.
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
