/*
 * Extends CategoriesBase with the two ES name columns of the Categories table and a list of the
 * products that belong to each category.
 */
using FreeSql.DataAnnotations;
using PropertyChanged;
using Newtonsoft.Json;
using BootstrapBlazor.Components;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto;
[FreeSql.DataAnnotations.Table(Name = "Categories", DisableSyncStructure = true)]
[AddINotifyPropertyChangedInterface]
public class CategoriesESBase : CategoriesBase
{
    /// <summary>
    /// Order 2 and 31 set where these show among the generated columns; unlike in CategoriesES,
    /// they are visible.
    /// </summary>
    [AutoGenerateColumn(Order = 2)]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("类别ES")]
    public string CategoryNameES { get; set; }

    [AutoGenerateColumn(Order = 31)]
    [JsonProperty]
    [Column(StringLength = 200)]
    [DisplayName("顶级分类ES")]
    public string CategoryName2ES { get; set; }
    /// <summary>
    /// FreeSql fills this one-to-many list from ProductsBaseRes rows whose CategoryID matches this
    /// row's key when the navigation is loaded; Ignore keeps it out of generated table columns.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [FreeSql.DataAnnotations.Navigate("CategoryID")]
    public virtual List<ProductsBaseRes> ProductsBaseRes { get; set; }
}
