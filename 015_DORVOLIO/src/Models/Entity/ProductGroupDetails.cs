/*
 * Adds a group key to the sales template row, so each detail has the inherited ID, ProductID and
 * Products plus the GroupID that ProductGroup.Details matches on.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
namespace DORVOLIO.Models.Entity
{
	public class ProductGroupDetails:ProductSalesTemplate
	{

		private int _GroupID;




		 public int GroupID { get => _GroupID; set { if(_GroupID==value)return;_GroupID = value;OnPropertyChanged(nameof(GroupID));} }




	}
}
