/*
 * Groups the dated entries for one product. The identity-keyed row links to a product by ProductID
 * and gathers its ProductsDates rows through their GroupID. ProductName is derived only from the
 * name-and-price view, and assigning that view also notifies ProductName.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;

namespace DORVOLIO.Models.Entity
{
	public class ProductsDatesGroup:DataTableBase
	{
        private int _ID;
        private int? _ProductID;
        private List<ProductsDates> _Details;
        private ProductsNamePrice _ProductsNamePrices;

        [Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get => _ID; set { if(_ID==value)return;_ID = value;OnPropertyChanged(nameof(ID));} }

        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        public int? ProductID { get => _ProductID; set { if(_ProductID==value)return; _ProductID = value; OnPropertyChanged(nameof(ProductID)); } }

        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("名称")]
        public string ProductName
        {
            // There is no name-only fallback here, unlike ProductsDates, so an unloaded
            // ProductsNamePrices yields an empty string.
            get => ProductsNamePrices?.ProductName ?? "";
            // The value is not kept; the name always comes from ProductsNamePrices.
            set { if (ProductName.Equals(value)) return; OnPropertyChanged(nameof(ProductName)); }
        }

        /// <summary>
        /// One-to-many in FreeSql: this loads the ProductsDates rows whose GroupID equals this
        /// group's ID.
        /// </summary>
        [JsonProperty]
        [Navigate(nameof(ProductsDates.GroupID))]
        public virtual List<ProductsDates> Details { get => _Details; set { if (Equals(_Details, value)) return; _Details = value; OnPropertyChanged(nameof(Details)); } }

        /// <summary>
        /// Many-to-one on ProductID. It has no JsonProperty, but ProductName carries its name into
        /// JSON.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        virtual public ProductsNamePrice ProductsNamePrices { get => _ProductsNamePrices; set { if (Equals(_ProductsNamePrices, value)) return; _ProductsNamePrices = value; OnPropertyChanged(nameof(ProductName)); OnPropertyChanged(nameof(ProductsNamePrices)); } }
    }

}
