/*
 * Defines two FreeSql entity shapes over the same "Order Details" table, both with structure sync
 * disabled so the ORM does not create or alter that table. ResOrderDetailLite carries the product
 * code, name and remark, plus a one-to-many list of multi-select rows. ResOrderDetailPro carries
 * the product ID and a navigation to its purchase document, from which it derives a display-only
 * date. Every setter follows one pattern: skip when the value is unchanged, store it, then raise
 * OnPropertyChanged from DataTableBase so bound tables can refresh.
 */
using DORVOLIO.Models.Dto;
using static DORVOLIO.Enums;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using MiniExcelLibs.Attributes;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant;

/// <summary>
/// 订单详情表 Orders details
/// </summary>
[JsonObject(MemberSerialization.OptOut)]
[Table(Name = "Order Details", DisableSyncStructure = true)]
public class ResOrderDetailLite : DataTableBase
{
    #region 默认列

    /// <summary>
    /// Database identity key, generated on insert. The grid therefore keeps it read-only in both
    /// add and edit, hides it, and sorts by it descending so the newest rows come first.
    /// </summary>
    [JsonProperty]
    [Column(IsIdentity = true)]
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, DefaultSort = true, DefaultSortOrder = SortOrder.Desc, Order = 1, Visible = false, Width = 80)]
    public int ID
    {
        get => field;
        set
        {
            // Returning early on an equal value means re-assigning the same ID raises no change
            // notification; every setter below uses the same guard.
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    [JsonProperty]
    [AutoGenerateColumn(Visible = false)]
    public int? OrderID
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
    /// 产品编号
    /// </summary>
    [JsonProperty]
    [Column(StringLength = 128)]
    [AutoGenerateColumn(Visible = false)]
    [DisplayName("编号")]
    public string? UserCode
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
    /// Stored with two decimals but displayed with N0, so a fractional quantity appears rounded to
    /// a whole number in the grid.
    /// </summary>
    [JsonProperty]
    [Column(DbType = "numeric(18,2)")]
    [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center, Width = 50)]
    [DisplayName("数量")]
    public decimal? Quantity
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
    /// Stored with four decimal places but shown with two, right-aligned.
    /// </summary>
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Width = 50)]
    [DisplayName("单价")]
    public decimal UnitPrice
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
    /// 菜品
    /// </summary>
    [JsonProperty]
    [Column(StringLength = 128)]
    [DisplayName("菜品")]
    public string? ProductName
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
    /// 备注
    /// </summary>
    [JsonProperty]
    [Column(StringLength = -1)]
    [DisplayName("备注")]
    [AutoGenerateColumn(Width = 130)]
    public string? Remark
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    #endregion 默认列

    /// <summary>
    /// 关联产品多选表 (Orders details多选主表)
    /// </summary>
    [JsonProperty]
    [Navigate("OrderDetailsID")]
    [AutoGenerateColumn(Ignore = true)]
    public virtual List<OrderDetailsMultiSelect> MultiSelect
    {
        get => field;
        set
        {
            // List does not override Equals, so this compares references: assigning a new list
            // with the same items still notifies, while mutating the existing list does not.
            if (Equals(field, value)) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }
}

/// <summary>
/// 订单详情表 Orders details
/// </summary>
[JsonObject(MemberSerialization.OptOut)]
[Table(Name = "Order Details", DisableSyncStructure = true)]
public class ResOrderDetailPro : DataTableBase
{
    /// <summary>
    /// The field starts as null until a date is assigned.
    /// </summary>
    private DateTime? _OrderDate = null;

    /// <summary>
    /// Marked IsIgnore, so this date is never read from or written to the table; it exists only for
    /// display and JSON.
    /// </summary>
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("日期")]
    [AutoGenerateColumn(FormatString = "yyyy-MM-dd")]
    public DateTime OrderDate
    {
        // An explicitly assigned date wins, otherwise the linked purchase's date, otherwise
        // today's date at midnight. For example, with nothing assigned and Purchases null, it
        // returns today.
        get => (_OrderDate ?? Purchases?.OrderDate) ?? DateTime.Now.Date;
        set
        {
            // Compares with the resolved value rather than the backing field. Assigning the date
            // already shown, such as the purchase's date, leaves _OrderDate null, so the property
            // keeps following the purchase. Once a different value is stored, this setter cannot
            // return it to the fallback, since the value is never null.
            if (OrderDate.Equals(value)) return;
            _OrderDate = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    #region 默认列

    [JsonProperty]
    [Column(IsIdentity = true)]
    [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, DefaultSort = true, DefaultSortOrder = SortOrder.Desc, Order = 1, Visible = false, Width = 80)]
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

    [JsonProperty]
    [AutoGenerateColumn(Visible = false)]
    public int? OrderID
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    [JsonProperty]
    [AutoGenerateColumn(Visible = false)]
    public int ProductID
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    [JsonProperty]
    [Column(DbType = "numeric(18,2)")]
    [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center)]
    [DisplayName("数量")]
    public decimal? Quantity
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }


    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [DisplayName("单价")]
    public decimal UnitPrice
    {
        get => field;
        set
        {
            if (field == value) return;
            field = value;
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }

    #endregion 默认列

    /// <summary>
    /// 关联单据 (进货单FK-订单表PK)
    /// </summary>
    [Navigate(nameof(ResOrderDetails.OrderID))]
    [AutoGenerateColumn(Ignore = true)]
    public virtual ResPurchase? Purchases
    {
        // nameof resolves to the plain string "OrderID", so the purchase is matched through this
        // row's own OrderID.
        get => field;
        set
        {
            if (Equals(field, value)) return;
            field = value;
            // OrderDate may be derived from the purchase, so changing Purchases first announces
            // OrderDate, using a copy of the current-info value with PropertyName replaced, and
            // then announces itself.
            OnPropertyChanged(PropertyChangedCurrentInfo with { PropertyName = nameof(OrderDate) });
            OnPropertyChanged(PropertyChangedCurrentInfo);
        }
    }
}
