/*
 * Defines three row types mapped onto the Products table, chained ProductsBaseRes1, then
 * ProductsBaseRes, then ProductsBaseRes2, each adding display properties on top of ProductsBase.
 * ProductsBaseRes1 adds a category id chosen through a lookup, ProductsBaseRes derives a readable
 * category name from a loaded category navigation, and ProductsBaseRes2 adds a hidden date-string
 * column. Every setter returns early on an unchanged value, and otherwise stores it and calls
 * OnPropertyChanged.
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
using static DORVOLIO.Models.Entity.cdProducts;

namespace DORVOLIO.Models.Dto;

//只用于标识table类型不再设置
[Table(Name=nameof(Products),DisableSyncStructure=true)]
public partial class ProductsBaseRes:ProductsBaseRes1
{
    [JsonProperty]
    [AutoGenerateColumn(IsReadonlyWhenAdd=true, IsReadonlyWhenEdit=true, Order = 1)]
    [Column(IsIgnore=true)]
    [DisplayName("类别")]
    public string CategoryName
    {
        // An explicitly assigned name wins. Otherwise the name comes from the loaded Categories
        // row, and it is an empty string if neither exists. Once a name is assigned, later
        // Categories changes no longer change the result.
        get => categoryName ??Categories?.CategoryName ?? "";
        set
        {
            if (string.Equals(categoryName, value, StringComparison.Ordinal)) return;

            categoryName = value;
            this.OnPropertyChanged(nameof(CategoryName));
        }
    }
    string? categoryName;

    [AutoGenerateColumn(Ignore = true)]
    [Navigate(nameof(Entity.Categories.CategoryID))]
    public virtual CategoriesNameOnly? Categories
    {
        //关联外键表的数据变化
        get => categories;
        set
        {
            if (Equals(categories, value)) return;
            categories = value;
            // CategoryName is raised here too because its getter falls back to this navigation
            // when no name was assigned.
            this.OnPropertyChanged(nameof(CategoryName));
            this.OnPropertyChanged(nameof(Categories));
        }
    }
    CategoriesNameOnly? categories;
}
[Table(Name=nameof(Products),DisableSyncStructure=true)]
public class ProductsBaseRes2:ProductsBaseRes
{
    [JsonProperty]
    [DisplayName("编辑日期")]
    [Column(Position =22)]
    [AutoGenerateColumn( FormatString = "yyyy-MM-dd",Visible =false)]
    public string ProductName3
    {
        get => productName3;
        set
        {
            if (string.Equals(productName3, value, StringComparison.Ordinal)) return;

            productName3 = value;
            this.OnPropertyChanged(nameof(ProductName3));
        }
    }
    /// <summary>
    /// Each new instance starts with the local date of its construction in yyyy-MM-dd form, not
    /// with a value read from the database.
    /// </summary>
    string productName3 = DateTime.Now.ToString("yyyy-MM-dd");
}
[Table(Name=nameof(Products),DisableSyncStructure=true)]
public partial class ProductsBaseRes1:ProductsBase
{
    [AutoGenerateColumn(Order = 1, LookupServiceKey = nameof(Enums.LookupServiceType_WMS.类别列表), ShowSearchWhenSelect = true)]
    [DisplayName("类别")]
    [JsonProperty]
    public int? CategoryID {
        get => categoryId;
        set
        {
            if (Equals(categoryId, value)) return;
            categoryId = value;
            this.OnPropertyChanged(nameof(CategoryID));
        }
        }
    /// <summary>
    /// New rows default to category 1, not null.
    /// </summary>
    int? categoryId=1;
}
