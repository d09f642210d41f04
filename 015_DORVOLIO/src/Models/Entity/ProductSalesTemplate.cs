/*
 * Base row that pairs an identity key with a product reference, which ProductGroupDetails
 * inherits.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
namespace DORVOLIO.Models.Entity
{
	public class ProductSalesTemplate:Dto.DataTableBase
	{

		private int _ID;


		private int _ProductID;



		private Products _Products;


		[Column(IsIdentity = true, IsPrimary = true)]
		public int ID { get => _ID; set { if(_ID==value)return;_ID = value;OnPropertyChanged(nameof(ID));} }

		public int ProductID { get => _ProductID; set {  if(_ProductID==value)return;_ProductID = value;OnPropertyChanged(nameof(ProductID));} }



		/// <summary>
		/// Many-to-one in FreeSql: Products is filled from the product row whose key matches
		/// ProductID.
		/// </summary>
		[Navigate(nameof(ProductID))]
		[JsonProperty]
		virtual public Products Products { get => _Products; set { if(Equals(_Products, value)) return;_Products = value;OnPropertyChanged(nameof(Products));}}



	}
}
