/*
 * Models one selectable option group of a restaurant product: settings and bilingual texts stored
 * through FreeSql, plus per-order selection state kept in memory and JSON but not in the database.
 * GenPars takes the candidate items, seeds a default selection according to OptionType and returns
 * the selector settings. The UI then edits SelectValues or MultiSelectValues, and
 * SelectValuesToMultiSelectValues turns chosen values into priced MultiSelectItem entries with
 * PriceAdd as their total. DatasToProperties restores a selection from a saved "[id]:items" line
 * through DataToMulti, and Reset clears the selection before reuse.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;
using System.Linq;

namespace DORVOLIO.Models.Restaurant
{
	/// <summary>
	/// ResProductOpions
	/// </summary>
	[JsonObject(MemberSerialization.OptIn)]
	public class ResProductOptions : DORVOLIO.Models.Dto.DataTableBase
	{
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int _optionID;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int _productID;
		/// <summary>
		/// New instances start as Multiple, so GenPars applies the Multiple rules unless OptionType
		/// is set first.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private OptionType _optionType = OptionType.Multiple;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int? _minSelectedQuantity;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int? _limit;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _title;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _titleES;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _description;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _descriptionES;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private List<ResProductOptionsAdd> _adds;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _options;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _optionsES;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _optionsCompact;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private List<string> _optionsList;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private List<string> _optionsESList;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private List<string> _optionsCompactList;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string _selectValue;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private IEnumerable<string> _selectValues;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private IEnumerable<string> _lastSelectValues;
		/// <summary>
		/// _multiSelectValues and _fooItems start as empty lists, so Count and FirstOrDefault in
		/// GenPars and SelectValuesToMultiSelectValues work on a fresh instance; the other
		/// reference fields start null.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private List<MultiSelectItem> _multiSelectValues = new List<MultiSelectItem>();
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal _priceAdd;
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private List<IconSelectedItem> _fooItems = new List<IconSelectedItem>();

		/// <summary>
		/// FreeSql identity column, so the database assigns the value on insert.
		/// </summary>
		[AutoGenerateColumn(Visible = false, IsVisibleWhenEdit = false, IsVisibleWhenAdd = false)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIdentity = true)]
		public int OptionID
		{
			get => _optionID;
			set
			{
				// Every setter has this shape: an unchanged value returns early and raises no
				// change notification. List and sequence properties compare by reference, so
				// adding to the same list in place never notifies.
				if (_optionID == value) return;
				_optionID = value;
				OnPropertyChanged(cd.OptionID);
			}
		}
		
		/// <summary>
		/// With the class marked MemberSerialization.OptIn, Newtonsoft writes only members that
		/// carry JsonProperty, so ProductID, OptionType, MinSelectedQuantity and Limit are left out
		/// of JSON.
		/// </summary>
		[AutoGenerateColumn(Order = 1, Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
		[DisplayName("商品ID")]
		[Required(ErrorMessage = "{0}不能为空")]
		public int ProductID
		{
			get => _productID;
			set
			{
				if (_productID == value) return;
				_productID = value;
				OnPropertyChanged(cd.ProductID);
			}
		}
		
		[AutoGenerateColumn(Order = 1,GroupName ="类型", GroupOrder = 0)]
		[DisplayName("类型")]
		public OptionType OptionType
		{
			get => _optionType;
			set
			{
				if (_optionType == value) return;
				_optionType = value;
				OnPropertyChanged(cd.OptionType);
			}
		}
		
		/// <summary>
		/// Lower bound on preselected items for Multiple and MultipleCompact; null counts as 0.
		/// </summary>
		[AutoGenerateColumn(Order = 2, GroupName = "类型", GroupOrder = 0)]
		[DisplayName("多选最低数量")]
		public int? MinSelectedQuantity
		{
			get => _minSelectedQuantity;
			set
			{
				if (_minSelectedQuantity == value) return;
				_minSelectedQuantity = value;
				OnPropertyChanged(cd.MinSelectedQuantity);
			}
		}
		
		/// <summary>
		/// Upper bound passed to the selector; for MultipleSelect it is the number of slots kept.
		/// </summary>
		[AutoGenerateColumn(Order = 2, GroupName = "类型", GroupOrder = 0)]
		[DisplayName("多选限制数量")]
		public int? Limit
		{
			get => _limit;
			set
			{
				if (_limit == value) return;
				_limit = value;
				OnPropertyChanged(cd.Limit);
			}
		}
		
		[AutoGenerateColumn(Order = 3, GroupName = "介绍", GroupOrder = 1)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("标题(可*分割)")]
		[Required(ErrorMessage = "{0}不能为空")]
		public string Title
		{
			get => _title;
			set
			{
				// Ordinal comparison, so a case-only edit counts as a change.
				if (string.Equals(_title, value, System.StringComparison.Ordinal)) return;
				_title = value;
				OnPropertyChanged(cd.Title);
			}
		}
		
		[AutoGenerateColumn(Order = 4, GroupName = "介绍", GroupOrder = 1)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("标题ES")
		]
		public string TitleES
		{
			get => _titleES;
			set
			{
				if (string.Equals(_titleES, value, System.StringComparison.Ordinal)) return;
				_titleES = value;
				OnPropertyChanged(cd.TitleES);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("详细介绍(可*分割)")]
		[AutoGenerateColumn(ComponentType = typeof(Textarea), TextEllipsis = true, ShowTips = true, Order = 5, GroupName = "介绍", GroupOrder = 1)]
		public string Description
		{
			get => _description;
			set
			{
				if (string.Equals(_description, value, System.StringComparison.Ordinal)) return;
				_description = value;
				OnPropertyChanged(cd.Description);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("详细介绍ES")]
		[AutoGenerateColumn(ComponentType = typeof(Textarea), TextEllipsis = true, ShowTips = true, Order = 6, GroupName = "介绍", GroupOrder = 1)]
		public string DescriptionES
		{
			get => _descriptionES;
			set
			{
				if (string.Equals(_descriptionES, value, System.StringComparison.Ordinal)) return;
				_descriptionES = value;
				OnPropertyChanged(cd.DescriptionES);
			}
		}

		/// <summary>
		/// FreeSql navigation loads the ResProductOptionsAdd rows whose ProductID equals this row's
		/// OptionID, using OptionID as the parent key instead of the primary key.
		/// </summary>
		[AutoGenerateColumn(Ignore = true)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.NavigateAttribute(nameof(ResProductOptionsAdd.ProductID), TempPrimary = nameof(OptionID))]
		public virtual List<ResProductOptionsAdd> Adds
		{
			get => _adds;
			set
			{
				if (Equals(_adds, value)) return;
				_adds = value;
				OnPropertyChanged(cd.Adds);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("可选项($分割金额,逗号分割项目)")]
		[AutoGenerateColumn(ComponentType = typeof(Textarea), TextEllipsis = true, ShowTips = true, Order = 7, GroupName = "选项", GroupOrder = 2)]
		public string Options
		{
			get => _options;
			set
			{
				if (string.Equals(_options, value, System.StringComparison.Ordinal)) return;
				_options = value;
				OnPropertyChanged(cd.Options);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("可选项ES(逗号分割)")]
		[AutoGenerateColumn(ComponentType = typeof(Textarea), TextEllipsis = true, ShowTips = true, Order = 8, GroupName = "选项", GroupOrder = 2, Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
		public string OptionsES
		{
			get => _optionsES;
			set
			{
				if (string.Equals(_optionsES, value, System.StringComparison.Ordinal)) return;
				_optionsES = value;
				OnPropertyChanged(cd.OptionsES);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(StringLength = -2)]
		[DisplayName("可选项简版(厨单用,逗号分割)")]
		[AutoGenerateColumn(ComponentType =typeof(Textarea), TextEllipsis =true, ShowTips =true, Order = 9, GroupName = "选项", GroupOrder = 2, Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]		
		public string OptionsCompact
		{
			get => _optionsCompact;
			set
			{
				if (string.Equals(_optionsCompact, value, System.StringComparison.Ordinal)) return;
				_optionsCompact = value;
				OnPropertyChanged(cd.OptionsCompact);
			}
		}

		/// <summary>
		/// Uses TitleES for any culture other than exactly "zh-CN" when TitleES has non-blank text,
		/// otherwise Title; e.g. "es-ES" with a blank TitleES gives Title. The comparison is
		/// ordinal, so "zh-cn" picks TitleES.
		/// </summary>
		public string GetTitle(string Culture)
			=> (((Culture != "zh-CN") && !string.IsNullOrWhiteSpace(TitleES)) ? TitleES : Title);
	
		/// <summary>
		/// Same rule as GetTitle, applied to DescriptionES and Description.
		/// </summary>
		public string GetDescription(string Culture)
			=> (((Culture != "zh-CN") && !string.IsNullOrWhiteSpace(DescriptionES)) ? DescriptionES : Description);

		/// <summary>
		/// Not a database column because of IsIgnore, but still written to JSON.
		/// </summary>
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore =true)]
		[AutoGenerateColumn(Ignore = true)]
		public List<string> OptionsList
		{
			get => _optionsList;
			set
			{
				if (Equals(_optionsList, value)) return;
				_optionsList = value;
				OnPropertyChanged(cd.OptionsList);
			}
		}

		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[AutoGenerateColumn(Ignore = true)]
		public List<string> OptionsESList
		{
			get => _optionsESList;
			set
			{
				if (Equals(_optionsESList, value)) return;
				_optionsESList = value;
				OnPropertyChanged(cd.OptionsESList);
			}
		}

		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[AutoGenerateColumn(Ignore = true)]
		public List<string> OptionsCompactList
		{
			get => _optionsCompactList;
			set
			{
				if (Equals(_optionsCompactList, value)) return;
				_optionsCompactList = value;
				OnPropertyChanged(cd.OptionsCompactList);
			}
		}

		/// <summary>
		/// Replaces the lists with new empty ones rather than clearing them, so bound components
		/// see a new reference and any earlier holder of the old list keeps its contents. PriceAdd
		/// and the parsed option lists are left as they are.
		/// </summary>
		public void Reset()
		{
			SelectValue = null;
			SelectValues = null;
			MultiSelectValues = new List<MultiSelectItem>();
			LastSelectValues = null;
			FooItems = new List<IconSelectedItem>();
		}
		
		/// <summary>
		/// Holds the raw saved text for ReadOnly and Input options, as set by DatasToProperties.
		/// </summary>
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[AutoGenerateColumn(Ignore = true)]
		public string SelectValue
		{
			get => _selectValue;
			set
			{
				if (string.Equals(_selectValue, value, System.StringComparison.Ordinal)) return;
				_selectValue = value;
				OnPropertyChanged(cd.SelectValue);
			}
		}
		
		/// <summary>
		/// Chosen item values; GenPars and DatasToProperties may store a lazy LINQ query here,
		/// which is evaluated again on every enumeration.
		/// </summary>
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[AutoGenerateColumn(Ignore = true)]
		public IEnumerable<string> SelectValues
		{
			get => _selectValues;
			set
			{
				if (Equals(_selectValues, value)) return;
				_selectValues = value;
				OnPropertyChanged(cd.SelectValues);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[AutoGenerateColumn(Ignore = true)]
		public IEnumerable<string> LastSelectValues
		{
			get => _lastSelectValues;
			set
			{
				if (Equals(_lastSelectValues, value)) return;
				_lastSelectValues = value;
				OnPropertyChanged(cd.LastSelectValues);
			}
		}
		
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[AutoGenerateColumn(Ignore = true)]
		public List<MultiSelectItem> MultiSelectValues
		{
			get => _multiSelectValues;
			set
			{
				if (Equals(_multiSelectValues, value)) return;
				_multiSelectValues = value;
				OnPropertyChanged(cd.MultiSelectValues);
			}
		}

		/// <summary>
		/// Extra price for this option, kept by the methods below as the sum of UnitPrice ×
		/// Quantity over MultiSelectValues.
		/// </summary>
		[AutoGenerateColumn(Ignore = true)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		[DisplayName("附加价")]
		public decimal PriceAdd
		{
			get => _priceAdd;
			set
			{
				if (decimal.Equals(_priceAdd, value)) return;
				_priceAdd = value;
				OnPropertyChanged(cd.PriceAdd);
			}
		}

		[AutoGenerateColumn(Ignore=true)]
		[Newtonsoft.Json.JsonPropertyAttribute]
		[FreeSql.DataAnnotations.ColumnAttribute(IsIgnore = true)]
		public List<IconSelectedItem> FooItems
		{
			get => _fooItems;
			set
			{
				if (Equals(_fooItems, value)) return;
				_fooItems = value;
				OnPropertyChanged(cd.FooItems);
			}
		}

		/// <summary>
		/// Rebuilds MultiSelectValues from SelectValues, matching each value to a FooItems entry by
		/// Value. An unmatched value becomes an entry built from a new IconSelectedItem, not from
		/// the value string. Each entry gets quantity 1, so values "A" at 2.00 and "B" at 3.00 give
		/// PriceAdd 5.00. When SelectValues is null nothing changes, PriceAdd included.
		/// </summary>
		public void SelectValuesToMultiSelectValues()
		{
			if (this.SelectValues != null)
			{
				this.MultiSelectValues = new List<MultiSelectItem>();
				foreach (var value in this.SelectValues)
				{
					var item = this.FooItems.FirstOrDefault(a => a.Value == value)??new IconSelectedItem();
					var multItem = new MultiSelectItem()
					{
						ID = 0,
						OptionID = item.OptionID,
						ProductName = item?.Value ?? "",
						ProductLocalName = item?.Text??"",
						Quantity = 1,
						UnitPrice = item?.UnitPrice ?? 0,
					};
					this.MultiSelectValues.Add(multItem);
				}
				this.PriceAdd = this.MultiSelectValues.Sum(a => a.UnitPrice * a.Quantity);
			}
		}

		/// <summary>
		/// Takes the candidate items as the new FooItems, works out the lower and upper selection
		/// counts, and fills in a default selection where none exists yet. Selections already
		/// present are kept; MultipleSelect only pads or trims them.
		/// </summary>
		public DORVOLIO.Restaurant.PackSelectorOptions GenPars(List<IconSelectedItem> fooItems, bool hasImage, Action action)
		{
			FooItems = fooItems;
			// e.g. MinSelectedQuantity 3 with two items gives 2.
			var minQty = Math.Min(MinSelectedQuantity ?? 0, FooItems.Count);
			var limitQty = Limit ?? FooItems.Count;
			// Limit null with no items gives 0, which becomes 1, so the selector allows at least
			// one pick.
			limitQty = limitQty == 0 ? 1 : limitQty;
			// The default entry comes from the first item, or is blank with price 0 when the list
			// is empty; only Single and Multiple use it.
			var firstItem = FooItems.FirstOrDefault() ;
			var mult = new MultiSelectItem()
			{
				ID = 0,
				OptionID = this.OptionID,
				ProductName = firstItem?.Value ?? "",
				ProductLocalName = firstItem?.Text ?? "",
				Quantity = 1,
				UnitPrice = firstItem?.UnitPrice ?? 0,
			};
			switch (this.OptionType)
			{
				case OptionType.Single:
					// Only a fresh option gets the first item preselected. PriceAdd is set only
					// for a nonzero price, so an earlier PriceAdd stays when the first item is
					// free.
					if (this.MultiSelectValues.Count == 0)
					{
						this.MultiSelectValues.Add(mult);
						if (mult.UnitPrice != 0)
						{
							this.PriceAdd = mult.UnitPrice;
						}
					}
					break;

				case OptionType.Multiple:
				case OptionType.MultipleCompact:
					// Defaults apply only while nothing has been chosen. SelectValues starts as
					// the first item's value, even when MultiSelectValues already has entries.
					if (this.SelectValues == null)
					{
						this.SelectValues = [mult.ProductName];
						if (this.MultiSelectValues.Count == 0 && minQty == 0)
						{
							this.MultiSelectValues.Add(mult);
							if (mult.UnitPrice != 0)
							{
								this.PriceAdd = mult.UnitPrice;
							}
						}
						else if (this.MultiSelectValues.Count == 0 && minQty > 0)
						{
							// minQty > 0 implies at least minQty items, so the first minQty are
							// preselected; e.g. minQty 2 with prices 1.00 and 0 gives IDs 0 and 1
							// and PriceAdd 1.00. SelectValues stays a lazy Take over FooItems.
							var items = FooItems.Take(minQty);
							this.SelectValues = items.Select(a => a.Value);
							for (int k = 0; k < Math.Min(minQty, FooItems.Count()); k++)
							{
								var item = new MultiSelectItem()
								{
									ID = k,
									OptionID = this.OptionID,
									ProductName = FooItems[k]?.Value ?? "",
									ProductLocalName = FooItems[k]?.Text ?? "",
									Quantity = 1,
									UnitPrice = FooItems[k]?.UnitPrice ?? 0,
								};
								this.MultiSelectValues.Add(item);
								if (item.UnitPrice != 0)
								{
									// PriceAdd is the sum of the preselected items' prices.
									this.PriceAdd = this.MultiSelectValues.Sum(a => a.UnitPrice * a.Quantity);
								}
							}
						}
					}
					break;

				case OptionType.MultipleQty:
					break;

				case OptionType.MultipleSelect:
					// Adds a blank "-" entry at the front of the list the caller passed in, so the
					// caller's own list changes. limitQty was computed before this, so the
					// placeholder is not counted.
					FooItems.Insert(0, new IconSelectedItem("", "-"));
					var count = this.MultiSelectValues.Count;
					// Keeps exactly limitQty slots; e.g. a limit of 3 with one existing entry adds
					// blank slots with IDs 1 and 2, and five entries are cut to the first three.
					if (count < limitQty)
					{
						for (int k = count; k < limitQty; k++)
						{
							var item = new MultiSelectItem()
							{
								ID = k,
								OptionID = this.OptionID,
								ProductName = "",
								Quantity = 1,
							};
							this.MultiSelectValues.Add(item);
						}
					}
					else
					{
						this.MultiSelectValues = this.MultiSelectValues.Take(limitQty).ToList();
					}
					break;

				case OptionType.Optional:
					break;

				case OptionType.ReadOnly:
				case OptionType.Input:
					break;
			}
			// minQty and limitQty are the values after the clamping above.
			return new DORVOLIO.Restaurant.PackSelectorOptions(FooItems, limitQty, hasImage, minQty);
		}

		/// <summary>
		/// Restores a selection from saved lines of the form "[OptionID]:data", e.g.
		/// "[12]:Rice×2＋1.5,Egg" for option 12. Only the text between the first and second colon is
		/// used, and a line with nothing after the colon is ignored.
		/// </summary>
		public void DatasToProperties(List<string> optionIDList)
		{
			// Matches on the option ID in brackets, so ID 1 does not match a line for ID 12.
			var optionLine = optionIDList.Where(x => x.StartsWith($"[{this.OptionID}]")).FirstOrDefault();
			if (optionLine != null)
			{
				var optionNameDatas = optionLine.Split(new char[] { ':' }, StringSplitOptions.RemoveEmptyEntries).ToList();
				if (optionNameDatas.Count > 1)
				{
					var optionIDSegmentDatas = optionNameDatas[1];
					switch (this.OptionType)
					{
						case OptionType.Single:
						case OptionType.Multiple:
						case OptionType.MultipleQty:
						case OptionType.Optional:
						case OptionType.MultipleSelect:
						case OptionType.MultipleCompact:
							// List-type options are parsed into MultiSelectValues; for Single,
							// MultipleQty and MultipleSelect, SelectValues and PriceAdd are not
							// set here.
							this.MultiSelectValues = DataToMulti(optionIDSegmentDatas, this.OptionID);
							switch (this.OptionType)
							{
								case OptionType.Multiple:
								case OptionType.Optional:
								case OptionType.MultipleCompact:
									if (this.MultiSelectValues.Count > 0)
									{
										// SelectValues becomes a lazy projection of the list just
										// parsed; the example above gives PriceAdd 2 × 1.5 + 1 × 0
										// = 3.
										this.SelectValues = this.MultiSelectValues.Select(a => a.ProductName);
										this.PriceAdd = this.MultiSelectValues.Sum(a => a.UnitPrice * a.Quantity);
									}
									break;
							}
							break;
						case OptionType.ReadOnly:
						case OptionType.Input:
						default:
							// ReadOnly, Input and any other type keep the segment as raw text.
							this.SelectValue = optionIDSegmentDatas;
							break;
					}
				}
			}
		}

		/// <summary>
		/// Parses comma-separated entries written as name, name×qty, name＋price or name×qty＋price,
		/// using the full-width × and ＋ characters. A failed parse keeps quantity 1 and price 0,
		/// and IDs run from 0 in input order. For example "Rice×2＋1.5,Tea" gives Rice (qty 2, price
		/// 1.5) and Tea (qty 1, price 0). TryParse follows the current culture's number format.
		/// </summary>
		public static List<MultiSelectItem> DataToMulti(string optionIDSegmentDatas, int optionID)
		{
			var items = optionIDSegmentDatas.Split(new char[] { ',' }, StringSplitOptions.RemoveEmptyEntries).ToList();
			var mulSelectDatas = new List<MultiSelectItem>();
			var ID = 0;
			foreach (var item in items)
			{
				var itemDatas = item.Split('×');
				int qty = 1;
				decimal items_unitPrice = 0;
				// After ×, the quantity comes before ＋ and the unit price after it.
				if (itemDatas.Length > 1)
				{
					var allpriceDatas = itemDatas[1].Split('＋');
					if (allpriceDatas.Length > 1)
					{
						decimal unitP;
						if (decimal.TryParse(allpriceDatas[1], out unitP))
						{
							items_unitPrice = unitP;
						}
						int qt;
						if (int.TryParse(allpriceDatas[0], out qt))
						{
							qty = qt;
						}
					}
					else
					{
						int qt;
						if (int.TryParse(itemDatas[1], out qt))
						{
							qty = qt;
						}
					}
				}
				else
				{
					// Without ×, the ＋ split also supplies the name, so itemDatas[0] is the name
					// in both branches.
					itemDatas = item.Split('＋');
					if (itemDatas.Length > 1)
					{
						decimal unitP;
						if (decimal.TryParse(itemDatas[1], out unitP))
						{
							items_unitPrice = unitP;
						}
					}
				}
				mulSelectDatas.Add(new MultiSelectItem()
				{
					ID = ID,
					OptionID = optionID,
					ProductName = itemDatas[0],
					Quantity = qty,
					UnitPrice = items_unitPrice
				});
				ID++;
			}
			return mulSelectDatas;
		}
	}
}
