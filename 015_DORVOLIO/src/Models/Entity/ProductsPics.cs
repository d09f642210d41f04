/*
 * Holds one picture reference for a product, together with a sync flag and a timestamp string. Of
 * the plain values, only ID, ProductID and Pic map to table columns. Synced, timestamp and
 * ProductName are ignored by FreeSql but still serialized, so they travel in JSON without being
 * persisted. The displayed name is derived from two navigation objects keyed on ProductID.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Text.Json.Serialization;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Entity
{
	/// <summary>
	/// Under opt-in serialization the two navigation objects carry no JsonProperty, so only the
	/// flattened ProductName reaches JSON.
	/// </summary>
	[JsonObject(MemberSerialization.OptIn)]
	public class ProductsPics:DataTableBase
	{
        private int _ID;
        private int? _ProductID;
        private string _Pic;
        private bool _Synced;
        private string _timestamp;
        private ProductsNameOnly _ProductsLites;
        private ProductsNamePrice _ProductsNamePrices;

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [FreeSql.DataAnnotations.ColumnAttribute(IsIdentity = true)]
        public int ID { get => _ID; set { if(_ID==value)return;_ID = value;OnPropertyChanged(nameof(ID));} }
        [JsonProperty]
        [AutoGenerateColumn(Visible = false)]
        public int? ProductID { get => _ProductID; set { if(_ProductID==value)return; _ProductID = value; OnPropertyChanged(nameof(ProductID)); } }

        [Column(IsIgnore =true)]
        [DisplayName("名称")]
        [JsonProperty]
        public string ProductName
        {
            // Uses the same fallback as ProductsDates: the name-and-price view first, then the
            // name-only view, else an empty string.
            get => ProductsNamePrices?.ProductName ?? ProductsLites?.ProductName ?? "";
            // Nothing is stored; the setter only notifies when the text differs from the derived
            // name.
            set { if (ProductName.Equals(value)) return; OnPropertyChanged(nameof(ProductName)); }
        }

        [JsonProperty]
        [DisplayName("图片")]
        public string Pic { get => _Pic; set { if(_Pic== value) return; _Pic= value; OnPropertyChanged(nameof(Pic)); } }
        /// <summary>
        /// This is hidden from the generated table columns and not persisted, so its value lives
        /// only in memory and in serialized JSON.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        public bool Synced { get => _Synced; set { if (_Synced == value) return; _Synced = value; OnPropertyChanged(nameof(Synced)); } }

        /// <summary>
        /// Kept as a string rather than a date; like Synced, it is serialized but not stored.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty] 
        [Column(StringLength = 128, IsIgnore = true)]
        public string timestamp { get => _timestamp; set { if (_timestamp == value) return; _timestamp = value; OnPropertyChanged(nameof(timestamp)); } }
        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        virtual public ProductsNameOnly ProductsLites { get => _ProductsLites; set { if (Equals(_ProductsLites, value)) return; _ProductsLites = value; OnPropertyChanged(nameof(ProductName)); OnPropertyChanged(nameof(ProductsLites)); } }

        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        virtual public ProductsNamePrice ProductsNamePrices { get => _ProductsNamePrices; set { if (Equals(_ProductsNamePrices, value)) return; _ProductsNamePrices = value; OnPropertyChanged(nameof(ProductName)); OnPropertyChanged(nameof(ProductsNamePrices)); } }
    }

}
