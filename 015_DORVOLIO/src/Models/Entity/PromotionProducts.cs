/*
 * Links a product to a promotion with product-specific terms: a whole-number discount validated to
 * 0–100, an optional special price kept to four decimal places, and an optional second product ID.
 * ProductID and PromotionID are nullable in the model but marked Required, so form validation
 * rejects a row missing either one. FreeSql loads the promotion and the product's name-and-price
 * view from those two keys. Only the promotion object is serialized, with the product name
 * flattened into ProductName.
 */
using static DORVOLIO.Enums;
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
namespace DORVOLIO.Models.Entity
{
	[JsonObject(MemberSerialization.OptIn)]
	public class PromotionProducts : DataTableBase
	{
        private int _ID;
        private int? _ProductID;
        private int _DiscountEspecial;
        private decimal? _PriceEspecial;
        private int? _ProductIDTarget;
        private int? _PromotionID;
        private string _PromotionName;
        private Promotions _promotion;
        private ProductsNamePrice _ProductsNamePrices;

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int ID { get => _ID; set { if (_ID == value) return; _ID = value; OnPropertyChanged(nameof(ID)); } }

        /// <summary>
        /// Nullable, so an unselected product reads as null, which the Required check reports with
        /// the display name put in place of {0}.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("商品ID")]
        public int? ProductID { get => _ProductID; set { if (_ProductID == value) return; _ProductID = value; OnPropertyChanged(nameof(ProductID)); } }
        [JsonProperty]
        [DisplayName("名称")]
        [Column(IsIgnore = true)]
        public string ProductName { get => ProductsNamePrices?.ProductName??""; set { if (ProductName.Equals(value)) return; OnPropertyChanged(nameof(ProductName)); } }

        /// <summary>
        /// The bounds are inclusive, so 0 and 100 pass while -1 or 101 fail validation. As a
        /// non-nullable int it defaults to 0.
        /// </summary>
        [Range(typeof(int), "0", "100", ErrorMessage = "折扣范围 (0-100).")]
        [JsonProperty]
        [DisplayName("特别折扣M")]
        public int DiscountEspecial { get => _DiscountEspecial; set { if (_DiscountEspecial == value) return; _DiscountEspecial = value; OnPropertyChanged(nameof(DiscountEspecial)); } }
        [JsonProperty]
		[DisplayName("特价M")]
        [Column(DbType = "decimal(19,4)")]
        public decimal? PriceEspecial { get => _PriceEspecial; set { if (_PriceEspecial == value) return; _PriceEspecial = value; OnPropertyChanged(nameof(PriceEspecial)); } }


        /// <summary>
        /// The display label describes a buy-X-of-A, get-Y-of-B rule, and this property holds B's
        /// product ID. It may be null.
        /// </summary>
        [JsonProperty]
		[DisplayName("买商品A数量X,送商品B数量Y:条件B商品ID")]
        public int? ProductIDTarget { get => _ProductIDTarget; set { if (_ProductIDTarget == value) return; _ProductIDTarget = value; OnPropertyChanged(nameof(ProductIDTarget)); } }

        [Required(ErrorMessage = "{0}不能为空")]
        [JsonProperty]
        [DisplayName("活动ID")]
        public int? PromotionID { get => _PromotionID; set { if (_PromotionID == value) return; _PromotionID = value; OnPropertyChanged(nameof(PromotionID)); } }
        /// <summary>
        /// A plain stored value; assigning promotion does not change it.
        /// </summary>
        [JsonProperty]
        [DisplayName("活动名称")]
        public string PromotionName { get => _PromotionName; set { if (_PromotionName == value) return; _PromotionName = value; OnPropertyChanged(nameof(PromotionName)); } }

		/// <summary>
		/// Many-to-one on PromotionID. It is serialized, unlike ProductsNamePrices.
		/// </summary>
		[JsonProperty]
		[Navigate(nameof(PromotionID))]
        [DisplayName("推广活动")]
		public virtual Promotions promotion { get => _promotion; set { if (Equals(_promotion, value)) return; _promotion = value; OnPropertyChanged(nameof(promotion)); } }

        /// <summary>
        /// Changing this also notifies ProductName, which is read from it.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [Navigate(nameof(ProductID))]
        [DisplayName("商品")]
        virtual public ProductsNamePrice ProductsNamePrices { get => _ProductsNamePrices; set { if (Equals(_ProductsNamePrices, value)) return; _ProductsNamePrices = value; OnPropertyChanged(nameof(ProductName)); OnPropertyChanged(nameof(ProductsNamePrices)); } }




    }

}
