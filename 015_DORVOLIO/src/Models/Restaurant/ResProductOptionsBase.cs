/*
 * Describes one option row that links a product (ProductID) to an add-on (AddID), with the add-on
 * itself loaded through the Adds navigation. Picture, Name, NameES, NameCompact, UnitPrice and
 * Allergens each hold a local override and fall back to the matching Adds value while that
 * override is null. All of these except UnitPrice are marked IsIgnore, so they are never stored.
 * When Adds is replaced, notifications are raised for every derived column so bound views reread
 * the fallbacks.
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

public class ResProductOptionsBase : DataTableBase
{
    #region 属性

    int _productID;
    /// <summary>
    /// 商品ID
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
    [DisplayName("商品ID"), Required(ErrorMessage = "{0}不能为空")]
    public int ProductID
    {
        get => _productID;
        set
        {
            if (_productID == value) return;
            _productID = value;
            OnPropertyChanged(Columns.ProductID);
        }
    }
    /// <summary>
    /// The grid picks this id through the "商品附加多选" lookup service. It is also the foreign key the
    /// Adds navigation follows, and the default sort column.
    /// </summary>
    int _addID;
    [DisplayName("说明/中文")]
    [AutoGenerateColumn(Order = 2, DefaultSort = true, LookupServiceKey = "商品附加多选", ShowSearchWhenSelect = true, IsPopover = true, Width = 250)]
    public int AddID
    {
        get => _addID;
        set
        {
            if (_addID == value) return;
            _addID = value;
            OnPropertyChanged(Columns.AddID);
        }
    }
    string picture;
    [AutoGenerateColumn(Readonly = true, Order = 1)]
    [Column(IsIgnore = true), DisplayName("图片")]
    public string Picture
    {
        // Example: with picture null and Adds.Picture "a.png", this returns "a.png". After the
        // setter stores "b.png" it returns "b.png", and setting null restores the fallback. With
        // both values null it returns null.
        get => picture ?? Adds?.Picture;
        set
        {
            // The setter compares against the stored override, not the getter's result. Assigning
            // the value currently inherited from Adds therefore turns it into a fixed local
            // override.
            if (string.Equals(picture, value, StringComparison.Ordinal)) return;
            picture = value;
            OnPropertyChanged(Columns.Picture);
        }
    }

    ResProductAdds _adds = null!;
    /// <summary>
    /// 商品附加
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Navigate("AddID")]
    public virtual ResProductAdds Adds
    {
        get => _adds;
        set
        {
            // Equals(object, object) treats two nulls as equal, then uses the add-on type's own
            // equality.
            if (Equals(_adds, value)) return;
            _adds = value;
            // Each derived getter reads Adds, so every dependent column is notified, not just the
            // navigation itself.
            OnPropertyChanged(Columns.Picture);
            OnPropertyChanged(Columns.Name);
            OnPropertyChanged(Columns.NameES);
            OnPropertyChanged(Columns.NameCompact);
            OnPropertyChanged(Columns.UnitPrice);
            OnPropertyChanged(Columns.Allergens);
            OnPropertyChanged(Columns.Adds);
        }
    }

    string name;
    /// <summary>
    /// 中文名称
    /// </summary>
    [AutoGenerateColumn(Readonly = true, Visible = false, TextWrap = true)]
    [Column(IsIgnore = true), DisplayName("中文名称")]
    public string Name
    {
        get => name ?? Adds?.Name;
        set
        {
            if (string.Equals(name, value, StringComparison.Ordinal)) return;
            name = value;
            OnPropertyChanged(Columns.Name);
        }
    }
    string nameES;
    /// <summary>
    /// 西文名称
    /// </summary>
    [AutoGenerateColumn(Readonly = true, TextWrap = true)]
    [Column(IsIgnore = true), DisplayName("西文名称")]
    public string NameES
    {
        get => nameES ?? Adds?.NameES;
        set
        {
            if (string.Equals(nameES, value, StringComparison.Ordinal)) return;
            nameES = value;
            OnPropertyChanged(Columns.NameES);
        }
    }
    string nameCompact;
    /// <summary>
    /// 厨单名称
    /// </summary>
    [AutoGenerateColumn(Readonly = true, TextWrap = true)]
    [Column(IsIgnore = true), DisplayName("厨单名称")]
    public string NameCompact
    {
        get => nameCompact ?? Adds?.NameCompact;
        set
        {
            if (string.Equals(nameCompact, value, StringComparison.Ordinal)) return;
            nameCompact = value;
            OnPropertyChanged(Columns.NameCompact);
        }
    }

    /// <summary>
    /// Nullable so that null can mean "use the add-on's price" rather than zero.
    /// </summary>
    public decimal? unitPrice;
    /// <summary>
    /// 附加价
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Step = "0.01", Align = Alignment.Right, Readonly = true)]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)", Position = 7), DisplayName("附加价")]
    public decimal? UnitPrice
    {
        get => unitPrice ?? Adds?.UnitPrice;
        set
        {
            // Nullable decimal equality compares values: null equals null, and 2.50m equals 2.5m,
            // so neither raises a notification.
            if (this.unitPrice == value) return;
            unitPrice = value;
            OnPropertyChanged(Columns.UnitPrice);
        }
    }

    string allergens;
    [Column(IsIgnore = true), DisplayName("过敏原")]
    [AutoGenerateColumn(Readonly = true)]
    public string Allergens
    {
        get => allergens ?? Adds?.Allergens;
        set
        {
            if (string.Equals(allergens, value, StringComparison.Ordinal)) return;
            allergens = value;
            OnPropertyChanged(Columns.Allergens);
        }
    }

    #endregion
}
