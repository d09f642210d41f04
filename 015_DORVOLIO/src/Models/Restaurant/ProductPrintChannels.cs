/*
 * Maps a narrow view of the shared Products table to a generated, searchable, filterable and
 * sortable Blazor table: the product identity, its user code and a print-channels string.
 * DisableSyncStructure stops FreeSql from changing that table's schema from this class. Because of
 * MemberSerialization.OptIn, only the JsonProperty members are serialized. Each setter returns
 * early when the value is unchanged, so change notifications fire only on real edits.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using FreeSql.DataAnnotations;
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant;

/// <summary>
/// 商品热敏印刷通道
/// </summary>
[AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
[Index("uk_BarCode", "BarCode", true)]
[Index("uk_UserCode", nameof(UserCode), true)]
[JsonObject(MemberSerialization.OptIn)]
[Table(Name = "Products", DisableSyncStructure = true)]
public class ProductPrintChannels : DataTableBase
{
    #region 属性

    /// <summary>
    /// Backing field for the identity column. The grid shows it but never lets users type into it,
    /// on add or edit.
    /// </summary>
    int _productID;
    /// <summary>
    /// 产品编号
    /// </summary>
    [AutoGenerateColumn(Order = 1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
    [JsonProperty]
    [Column(IsIdentity = true, Position = 0), DisplayName("ID")]
    public int ProductID
    {
        get => _productID;
        set
        {
            // The early return skips redundant notifications, for example when a grid rebinds the
            // same id.
            if (_productID == value) return;
            _productID = value;
            OnPropertyChanged(Columns.ProductID);
        }
    }

    string userCode;
    /// <summary>
    /// 商品编码
    /// </summary>
    [Required]
    [AutoGenerateColumn(Order = 5, Width = 100)]
    [JsonProperty]
    [Column(StringLength = 128, Position = 1), DisplayName("菜号")]
    public string UserCode
    {
        get => userCode;
        set
        {
            // Ordinal comparison, so "A1" and "a1" count as different codes and a change of case
            // still raises a notification.
            if (string.Equals(userCode, value, StringComparison.Ordinal)) return;
            // Unlike the other setters, this one stores and notifies through SetProperty rather
            // than assigning and calling OnPropertyChanged itself.
            this.SetProperty(ref this.userCode, value);
        }
    }

    /// <summary>
    /// Hidden in the grid by default. It is shown as a popover when made visible, so long channel
    /// lists do not widen the row.
    /// </summary>
    string printChannels;
    [AutoGenerateColumn(IsPopover = true, Width = 150, Order = 15, Visible = false)]
    [JsonProperty]
    [DisplayName("多通道复制")]
    public string PrintChannels
    {
        get => printChannels;
        set
        {
            if (string.Equals(printChannels, value, StringComparison.Ordinal)) return;
            printChannels = value;
            OnPropertyChanged(Columns.PrintChannels);
        }
    }
    #endregion

}
