/*
 * Records one dated entry for a product, typed by a 商品日期类型 value and carrying a last-operation
 * note, and ties it to a ProductsDatesGroup through GroupID. The product name is not stored here;
 * it is read from whichever of two navigation objects, both keyed on ProductID, has been loaded.
 * Setting either navigation object also raises a notification for ProductName, so bound views
 * refresh the derived name.
 */
using DORVOLIO.Models.Dto;
using static DORVOLIO.Enums;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Text.Json.Serialization;

namespace DORVOLIO.Models.Entity
{
	/// <summary>
	/// Opt-in serialization means only members marked JsonProperty reach Newtonsoft JSON, so
	/// GroupID and both navigation objects are left out.
	/// </summary>
	[JsonObject(MemberSerialization.OptIn)]
	public class ProductsDates:DataTableBase
	{
        private int _ID;
        private int _GroupID;
        private int? _ProductID;
        private DateTime? _Date;
        /// <summary>
        /// New rows start as 过期日 unless another type is assigned.
        /// </summary>
        private 商品日期类型? _Type = 商品日期类型.过期日;
        private string _LastOperation;
        private ProductsNameOnly _ProductsLites;
        private ProductsNamePrice _ProductsNamePrices;

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int ID { get => _ID; set { if(_ID==value)return;_ID = value;OnPropertyChanged(nameof(ID));} }

		/// <summary>
		/// Foreign key that ProductsDatesGroup.Details matches on to collect its rows.
		/// </summary>
		public int GroupID { get => _GroupID; set { if(_GroupID==value)return;_GroupID = value;OnPropertyChanged(nameof(GroupID));} }
        [JsonProperty]
        [AutoGenerateColumn(Visible = false)]
        public int? ProductID { get => _ProductID; set { if(_ProductID==value)return; _ProductID = value; OnPropertyChanged(nameof(ProductID)); } }
        [JsonProperty]

        [Column(IsIgnore = true)]
        [DisplayName("名称")]
        public string ProductName
        {
            // Prefers the name-and-price view, then the name-only view, then an empty string. For
            // example, if only ProductsLites is loaded and its name is "Tea", the result is "Tea".
            get => ProductsNamePrices?.ProductName ?? ProductsLites?.ProductName ?? "";
            // Nothing is stored here. The setter only raises a notification when the incoming text
            // differs from the derived name.
            set { if (ProductName.Equals(value)) return; OnPropertyChanged(nameof(ProductName)); }
        }
        [JsonProperty]
        [DisplayName("日期")]
        public DateTime? Date { get => _Date; set { if (_Date == value) return; _Date = value; OnPropertyChanged(nameof(Date)); } }

        [JsonProperty]
        [DisplayName("类型")]
        public 商品日期类型? Type { get=> _Type; set { if(_Type== value) return; _Type= value; OnPropertyChanged(nameof(Type)); } }
        [JsonProperty]
        [DisplayName("操作")]
        public string LastOperation { get => _LastOperation; set { if (_LastOperation == value) return; _LastOperation = value; OnPropertyChanged(nameof(LastOperation)); } }

        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        virtual public ProductsNameOnly ProductsLites { get => _ProductsLites; set { if (Equals(_ProductsLites, value)) return;_ProductsLites = value; OnPropertyChanged(nameof(ProductName)); OnPropertyChanged(nameof(ProductsLites)); } }

        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        virtual public ProductsNamePrice ProductsNamePrices { get => _ProductsNamePrices; set { if (Equals(_ProductsNamePrices, value)) return; _ProductsNamePrices = value; OnPropertyChanged(nameof(ProductName)); OnPropertyChanged(nameof(ProductsNamePrices)); } }
    }

}
