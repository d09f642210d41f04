/*
 * Defines a named product group: an identity-keyed row whose Details list holds the
 * ProductGroupDetails rows that point back to it through GroupID. Each setter returns early on an
 * equal value and otherwise raises a change notification.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
namespace DORVOLIO.Models.Entity
{ 
    public class ProductGroup : DataTableBase
	{

		private int _ID;

		private string _GroupName;


		private List<ProductGroupDetails> _Details;




		[Column(IsIdentity = true, IsPrimary = true)]
		public int ID { get => _ID; set { if(_ID==value)return;_ID = value;OnPropertyChanged(nameof(ID));} }

		[DisplayName("组名")]
		public string GroupName { get => _GroupName; set { if(string.Equals(_GroupName,value, StringComparison.Ordinal))return;_GroupName = value;OnPropertyChanged(nameof(GroupName));} }


		/// <summary>
		/// One-to-many in FreeSql: this loads the ProductGroupDetails rows whose GroupID equals
		/// this group's ID.
		/// </summary>
		[Navigate(nameof(ProductGroupDetails.GroupID)) ]
		[JsonProperty]
		public virtual List<ProductGroupDetails> Details { get => _Details; set { if(Equals(_Details, value)) return;_Details = value;OnPropertyChanged(nameof(Details));}}





	}

}
