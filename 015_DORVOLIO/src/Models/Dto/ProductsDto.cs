/*
 * Holds one product row with its pricing, stock and text fields, plus navigation collections for
 * barcodes, promotions, pictures and specs and a category navigation, each linked by the key named
 * in its Navigate attribute. Every property follows the same pattern: compare the incoming value
 * with the backing field, return without notifying if equal, and otherwise store it and call
 * OnPropertyChanged with the property's own name. Backing fields are declared together at the end
 * of the class, and a few start with non-null values.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto;
public partial class ProductsDto:DataTableBase
{
    public int ProductID{
        get => productId;
        set
        {
            if (productId == value) return;
            productId = value;
            this.OnPropertyChanged(nameof(ProductID));
		}
    }

    public string BarCode{
        get => barCode;
        set
        {
            // Ordinal comparison means "ab" and "AB" count as different and raise a change, while
            // null replaced by null returns early.
            if (string.Equals(barCode, value, StringComparison.Ordinal)) return;
            barCode = value;
		this.OnPropertyChanged(nameof(BarCode));
		}
    }
    public string UserCode {
        get => userCode;
        set
        {
            if (string.Equals(userCode, value, StringComparison.Ordinal)) return;
            userCode = value;
            this.OnPropertyChanged(nameof(UserCode));
		}
    }
	/// <summary>
	/// Equals on lists compares references only. Assigning a new list with identical contents still
	/// notifies, while adding items to the current list does not.
	/// </summary>
	[AutoGenerateColumn(Ignore =true)]
	[JsonProperty]
	[Navigate(nameof(Entity.ProductMultiBarcode.ProductID))]
	public virtual List<ProductMultiBarcode>? Barcodes
    {
        //关联外键表的数据变化
        get => barcodes;
        set
        {
            if (Equals(barcodes, value)) return;
            barcodes = value;
            this.OnPropertyChanged(nameof(Barcodes));
        }
    }
    public string ProductName{
        get => productName;
        set
        {
            if (string.Equals(productName, value, StringComparison.Ordinal)) return;
            productName = value;
		this.OnPropertyChanged(nameof(ProductName));
		}
    }

    /// <summary>
    /// N2 renders two decimal places, so 12.5 shows as 12.50. The stored value keeps its full
    /// precision.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2",Align=Alignment.Right)]
    [DisplayName("售价")]
    public decimal UnitPrice{
        get => unitPrice;
        set
        {
            // Decimal equality is numeric, so changing 1.0m to 1.00m returns early even though the
            // scale differs.
            if (Equals(unitPrice, value)) return;
            unitPrice = value;
		this.OnPropertyChanged(nameof(UnitPrice));
		}
    }
    /// <summary>
    /// Uses the same format as UnitPrice but is hidden from the generated table by default.
    /// </summary>
    [DisplayName("售价2")]
    [AutoGenerateColumn(FormatString = "N2",Align=Alignment.Right,Visible =false)]
    public decimal UnitPrice2{
        get => unitPrice2;
        set
        {
            if (Equals(unitPrice2, value)) return;
            unitPrice2 = value;
		this.OnPropertyChanged(nameof(UnitPrice2));
		}
    }

    public int Discount{
        get => discount;
        set
        {
            if (discount == value) return;
            discount = value;
		this.OnPropertyChanged(nameof(Discount));
		}
    }
    public decimal Tax{
        get => tax;
        set
        {
            if (Equals(tax, value)) return;
            tax = value;
		this.OnPropertyChanged(nameof(Tax));
		}
    }

    /// <summary>
    /// Equals on int? treats null and 0 as different, so switching from the initial 0 to null
    /// notifies.
    /// </summary>
    public int? CategoryID{
        get => categoryId;
        set
        {
            if (Equals(categoryId, value)) return;
            categoryId = value;
		this.OnPropertyChanged(nameof(CategoryID));
		}
    }
    /// <summary>
    /// QuantityPerUnit and QuantityPerUnit2nd are plain ints starting at 0, so setting 0 on a new
    /// instance raises nothing.
    /// </summary>
    public int QuantityPerUnit{
        get => quantityPerUnit;
        set
        {
            if (quantityPerUnit == value) return;
            quantityPerUnit = value;
		this.OnPropertyChanged(nameof(QuantityPerUnit));
		}
    }
    public int QuantityPerUnit2nd{
        get => quantityPerUnit2nd;
        set
        {
            if (quantityPerUnit2nd == value) return;
            quantityPerUnit2nd = value;
		this.OnPropertyChanged(nameof(QuantityPerUnit2nd));
		}
    }
    public int? UnitsInStock{
        get => unitsInStock;
        set
        {
            if (Equals(unitsInStock, value)) return;
            unitsInStock = value;
		this.OnPropertyChanged(nameof(UnitsInStock));
		}
    }
    /// <summary>
    /// Unlike the integer stock count, this is a double?, and Equals compares it exactly, so even a
    /// tiny floating-point difference counts as a change.
    /// </summary>
    public double? UnitsOnOrder{
        get => unitsOnOrder;
        set
        {
            if (Equals(unitsOnOrder, value)) return;
            unitsOnOrder = value;
		this.OnPropertyChanged(nameof(UnitsOnOrder));
		}
    }
    public int? Views{
        get => views;
        set
        {
            if (Equals(views, value)) return;
            views = value;
		this.OnPropertyChanged(nameof(Views));
		}
    }
    public string Image{
        get => image;
        set
        {
            if (string.Equals(image, value, StringComparison.Ordinal)) return;
            image = value;
		this.OnPropertyChanged(nameof(Image));
		}
    }
    /// <summary>
    /// StringLength -1 asks FreeSql for an unbounded text column instead of a fixed length.
    /// </summary>
    [FreeSql.DataAnnotations.Column( StringLength =-1)]
    [JsonProperty]
    public string? Remark{
        get => remark;
        set
        {
            if (string.Equals(remark, value, StringComparison.Ordinal)) return;
            remark = value;
		this.OnPropertyChanged(nameof(Remark));
		}
    }
    /// <summary>
    /// 备注
    /// </summary>
    [FreeSql.DataAnnotations.Column( StringLength =500)]
    [JsonProperty]
    public string? Leng2Remark{
        get => leng2Remark;
        set
        {
            if (string.Equals(leng2Remark, value, StringComparison.Ordinal)) return;
            leng2Remark = value;
		this.OnPropertyChanged(nameof(Leng2Remark));
		}
    }
    /// <summary>
    /// Both Leng2Remark and this property are capped at 500 characters in the mapped column, unlike
    /// Remark.
    /// </summary>
    [FreeSql.DataAnnotations.Column( StringLength =500)]
    [JsonProperty]
    public string? Leng5Remark{
        get => leng5Remark;
        set
        {
            if (string.Equals(leng5Remark, value, StringComparison.Ordinal)) return;
            leng5Remark = value;
		this.OnPropertyChanged(nameof(Leng5Remark));
		}
    }
    /// <summary>
    /// Filled through PromotionProducts.ProductID. The raised name is the lower-case property name,
    /// so bindings must use that exact spelling.
    /// </summary>
    [JsonProperty]
    [Navigate(nameof(Entity.PromotionProducts.ProductID))]
    public virtual List<PromotionProducts>? promotionProducts {
        //关联外键表的数据变化
        get => promotionProductList;
        set
        {
            if (Equals(promotionProductList, value)) return;
            promotionProductList = value;
            this.OnPropertyChanged(nameof(promotionProducts));
        }
    }
    [JsonProperty]
    [Navigate(nameof(ProductsPics.ProductID))]
    public virtual List<ProductsPics>? pics
    {
        //关联外键表的数据变化
        get => picList;
        set
        {
            if (Equals(picList, value)) return;
            picList = value;
            this.OnPropertyChanged(nameof(pics));
        }
    }
    [Navigate(nameof(SpecList.ProductID))]
    [JsonProperty]
    public virtual List<SpecList>? specList {
        //关联外键表的数据变化
        get => specItems;
        set
        {
            if (Equals(specItems, value)) return;
            specItems = value;
            this.OnPropertyChanged(nameof(specList));
        }
    }
    /// <summary>
    /// Navigates via CategoryID to a category projection. It is independent of the CategoryID
    /// property above, so setting one neither updates nor notifies the other.
    /// </summary>
    [JsonProperty]
    [Navigate(nameof(Entity.Categories.CategoryID))]
    public virtual CategoriesDto2? categories
    {
        //关联外键表的数据变化
        get => categoryInfo;
        set
        {
            if (Equals(categoryInfo, value)) return;
            categoryInfo = value;
            this.OnPropertyChanged(nameof(categories));
        }
    }
    [JsonProperty]
    public bool isCollect
    {
        get => collected;
        set
        {
            if (collected == value) return;
            collected = value;
            this.OnPropertyChanged(nameof(isCollect));
        }
    }
	/// <summary>
	/// The APP多规格 display name applies only to OptionS1, and OptionS2 carries no display name.
	/// </summary>
	[DisplayName("APP多规格")]

	[JsonProperty]
    public string? OptionS1
    {
        get => optionS1;
        set
        {
            if (string.Equals(optionS1, value, StringComparison.Ordinal)) return;
            optionS1 = value;
            this.OnPropertyChanged(nameof(OptionS1));
        }
    }
    [JsonProperty]
    public string? OptionS2
    {
        get => optionS2;
        set
        {
            if (string.Equals(optionS2, value, StringComparison.Ordinal)) return;
            optionS2 = value;
            this.OnPropertyChanged(nameof(OptionS2));
        }
    }
    /// <summary>
    /// Backing fields: categoryId, unitsInStock and views start at 0, and the other nullable and
    /// reference fields start null until a setter runs.
    /// </summary>
    int productId;
	string barCode;
	string userCode;
	string productName;
	decimal unitPrice;
	decimal unitPrice2;
	int discount;
	decimal tax;
	int? categoryId=0;
	int quantityPerUnit;
	int quantityPerUnit2nd;
	int? unitsInStock=0;
	double? unitsOnOrder;
	int? views=0;
	string image;
	string remark;
	string leng2Remark;
	string leng5Remark;
	List<PromotionProducts>? promotionProductList;
	List<ProductsPics>? picList;
	List<SpecList>? specItems;
	CategoriesDto2? categoryInfo;

	bool collected;
	string? optionS1;
	string? optionS2;
	List<ProductMultiBarcode>? barcodes;

}
