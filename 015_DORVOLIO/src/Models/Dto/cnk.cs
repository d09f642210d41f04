/*
 * Three views of the Categories table for generated grids and forms, each taking notification from
 * DataTableBase and leaving the schema unchanged. CategoriesDto3 carries names, ES names, a parent
 * id and a discount start, plus two image paths that are computed from those values and never
 * stored. CategoriesDto4 is a narrower view with id, name, image and parent id, and CategoriesDto2
 * keeps the names plus a field that is neither stored nor shown.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using PropertyChanged;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Runtime.CompilerServices;

namespace DORVOLIO.Models.Dto;

[FreeSql.DataAnnotations.Table(Name = "Categories", DisableSyncStructure = true)]
[AutoGenerateClass(Filterable = true, Sortable = true, TextWrap = true)]
[AddINotifyPropertyChangedInterface]
public class CategoriesDto3 : DataTableBase
{
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    [DisplayName("ID")]
    public int CategoryID { get; set; }

    /// <summary>
    /// Required makes the form reject an empty name, with {0} replaced by the display name; Order 4
    /// places it after the parent name and the image columns.
    /// </summary>
    [AutoGenerateColumn(Order = 4)]
    [Required(ErrorMessage = "{0}不能为空")]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("类别")]
    public string CategoryName { get; set; } = string.Empty;

    /// <summary>
    /// Derived from CategoryName with each slash turned into a hyphen, so "Food/Drink" gives
    /// "Category/Food-Drink.jpg" and a null name gives "Category/.jpg"; IsIgnore keeps it out of
    /// the database, and the read-only settings keep it out of editing.
    /// </summary>
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 3)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("图片")]
    public string PhotoUrl {
        get => "Category/" + CategoryName?.Replace("/", "-") + ".jpg";
        // The setter stores nothing: it only raises PropertyChanged when given a path that differs
        // from the computed one, so the image path always follows CategoryName.
        set {
            if (string.Equals(PhotoUrl, value, StringComparison.Ordinal))
                return;
            OnPropertyChanged(nameof(PhotoUrl));
        }
    }

    [AutoGenerateColumn(Order = 2)]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("顶级分类")]
    public string CategoryName2 { get; set; } = string.Empty;

    /// <summary>
    /// Built from the parent id, so a CategoryParentID of 5 gives "CategoryParent/5.jpg"; like
    /// PhotoUrl, it is not stored and its setter only notifies.
    /// </summary>
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 1, Visible = false)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("顶级图片")]
    public string TopPhotoUrl {
        get => $"CategoryParent/{CategoryParentID}.jpg";
        set {
            if (string.Equals(TopPhotoUrl, value, StringComparison.Ordinal))
                return;
            OnPropertyChanged(nameof(TopPhotoUrl));
        }
    }

    /// <summary>
    /// Has no Column attribute, so FreeSql maps it to a column with the same name.
    /// </summary>
    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [DisplayName("顶级分类ID")]
    public int CategoryParentID { get; set; }

    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("类别ES")]
    public string CategoryNameES { get; set; }

    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("顶级分类ES")]
    public string CategoryName2ES { get; set; }
    /// <summary>
    /// [餐馆组]优惠起步数量
    /// </summary>
    [JsonProperty]
    [DisplayName("[餐馆组]优惠起步数量")]
    public int? DiscountsStart { get; set; }
}

/// <summary>
/// Trimmed category view in which Order puts the name first and the image third, while the parent
/// id stays hidden.
/// </summary>
[FreeSql.DataAnnotations.Table(Name = "Categories", DisableSyncStructure = true)]
[AutoGenerateClass(Filterable = true, Sortable = true, TextWrap = true)]
[AddINotifyPropertyChangedInterface]
public class CategoriesDto4 : DataTableBase
{
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    [DisplayName("ID")]
    public int CategoryID { get; set; }
    /// <summary>
    /// Same derivation and notify-only setter as CategoriesDto3.PhotoUrl.
    /// </summary>
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 3)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("图片")]
    public string PhotoUrl {
        get => "Category/" + CategoryName?.Replace("/", "-") + ".jpg";
        set {
            if (string.Equals(PhotoUrl, value, StringComparison.Ordinal))
                return;
            OnPropertyChanged(nameof(PhotoUrl));
        }
    }

    [AutoGenerateColumn(Order = 1)]
    [Required(ErrorMessage = "{0}不能为空")]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("类别")]
    public string CategoryName { get; set; } = string.Empty;

    [AutoGenerateColumn(Visible = false)]
    [JsonProperty]
    [DisplayName("顶级分类ID")]
    public int CategoryParentID { get; set; }

}

/// <summary>
/// Category row without generated-class options; CategoryName2 has no AutoGenerateColumn, so it is
/// shown with the default settings.
/// </summary>
[FreeSql.DataAnnotations.Table(Name = "Categories", DisableSyncStructure = true)]
[AddINotifyPropertyChangedInterface]
public class CategoriesDto2 : DataTableBase
{
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    [DisplayName("ID")]
    public int CategoryID { get; set; }

    [Required(ErrorMessage = "{0}不能为空")]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("类别")]
    public string CategoryName { get; set; } = string.Empty;

    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("顶级分类")]
    public string CategoryName2 { get; set; } = string.Empty;

    /// <summary>
    /// Excluded from both the database mapping and the generated columns, so it exists only in
    /// memory and in JSON.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    public string ibnumber { get; set; }
}
