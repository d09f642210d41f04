/*
 * Adds a nullable stock count to the inherited name and price fields and maps the result to
 * Products, with structure sync turned off.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// With opt-in serialization, Newtonsoft.Json writes only members marked JsonProperty.
    /// </summary>
    [JsonObject(MemberSerialization = MemberSerialization.OptIn)]
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsNamePriceStock : ProductsNamePrice
    {
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private double? unitsInStock;

        /// <summary>
        /// 库存
        /// </summary>
        [AutoGenerateColumn(FormatString = "N0", Step = "0.01", Align = Alignment.Center, Order = 17), JsonProperty, ColumnAttribute(Position = 17), DisplayName("库存")]
        public double? UnitsInStock
        {
            get => this.unitsInStock;
            set
            {
                if (this.unitsInStock == value)
                {
                    return;
                }

                this.unitsInStock = value;
                this.OnPropertyChanged(nameof(this.UnitsInStock));
            }
        }
    }
}
