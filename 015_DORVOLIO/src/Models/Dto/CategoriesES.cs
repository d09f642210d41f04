/*
 * Adds the two ES name columns to CategoriesLite, reading and writing the existing Categories
 * table without letting FreeSql change its schema.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using PropertyChanged;
using BootstrapBlazor.Components;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel;
using System.Runtime.CompilerServices;

namespace DORVOLIO.Models.Dto;

[FreeSql.DataAnnotations.Table(Name = "Categories", DisableSyncStructure = true)]
[AddINotifyPropertyChangedInterface]
public class CategoriesES : CategoriesLite
{
    /// <summary>
    /// Both ES fields are hidden in generated tables but still serialized through JsonProperty, so
    /// they travel with the row without being shown.
    /// </summary>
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

}
