using DORVOLIO.Models.Dto;
using static DORVOLIO.Enums;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant;

[AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true, TextWrap = true)]
[JsonObject(MemberSerialization.OptOut)]
public class ResLog :DataTableBase
{
    /// <summary>
    /// Identity key, hidden in the grid but used as the default descending sort, so newer entries
    /// list first.
    /// </summary>
    [AutoGenerateColumn(Visible = false, DefaultSort = true, DefaultSortOrder = SortOrder.Desc)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    public int ID
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    /// <summary>
    /// Initialized to the local time when the object is constructed, not when it is inserted, so an
    /// entry built and saved later keeps the earlier time. It stays nullable, so it can still be
    /// cleared.
    /// </summary>
    [AutoGenerateColumn(FormatString = "yyyy-MM-dd HH:mm:ss", TextWrap = false, Width = 155)]
    [JsonProperty]
    [DisplayName("日期")]
    public DateTime? OrderDate
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    } = DateTime.Now;

    [JsonProperty]
    [DisplayName("单号")]
    [AutoGenerateColumn(Width = 100)]
    public int OrderID
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    /// <summary>
    /// StringLength -1 maps to unbounded text, edited through a Textarea.
    /// </summary>
    [AutoGenerateColumn(TextWrap = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(StringLength = -1)]
    [DisplayName("内容")]
    public string? Content
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    /// <summary>
    /// Stored with four decimals, shown with two and right-aligned. It is nullable, so an entry can
    /// carry no amount.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Width = 100)]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    [DisplayName("金额")]
    public decimal? SubTotal
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    /// <summary>
    /// MapType string stores the ResLogType enum by its member name, up to 128 characters, rather
    /// than its number, so renaming a member changes what is stored.
    /// </summary>
    [JsonProperty]
    [Column(StringLength = 128, MapType = typeof(string))]
    [DisplayName("类型")]
    [AutoGenerateColumn(Width = 100)]
    public ResLogType type
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }
}
