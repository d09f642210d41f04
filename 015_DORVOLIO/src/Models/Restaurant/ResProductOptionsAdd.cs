/*
 * Defines a FreeSql row that extends ResProductOptionsBase with an ID, an OptionID and a Guid.
 * Each setter skips an unchanged value and otherwise raises OnPropertyChanged.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
	/// <summary>
	/// ResProductOptionsAdd
	/// </summary>
	public class ResProductOptionsAdd : ResProductOptionsBase
	{
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int _id;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int _optionID;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private System.Guid _guid;

		/// <summary>
		/// Identity column, so the database assigns ID on insert; the generated table hides it in
		/// the list, edit and add views.
		/// </summary>
		[AutoGenerateColumn(Visible = false, IsVisibleWhenEdit = false, IsVisibleWhenAdd = false)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIdentity = true)]
		public int ID
		{
			get => _id;
			set
			{
				if (_id == value) return;
				_id = value;
				OnPropertyChanged(cd.ID);
			}
		}

		[AutoGenerateColumn(Visible = false, IsVisibleWhenEdit = false, IsVisibleWhenAdd = false)]
		public int OptionID
		{
			get => _optionID;
			set
			{
				if (_optionID == value) return;
				_optionID = value;
				OnPropertyChanged(cd.OptionID);
			}
		}

		/// <summary>
		/// Left out of the generated table UI entirely.
		/// </summary>
		[AutoGenerateColumn(Ignore =true)]
		public System.Guid Guid
		{
			get=> _guid;
			set
			{
				if (_guid == value) return;
				_guid = value;
				OnPropertyChanged(cd.Guid);
			}
		}
	}
}
