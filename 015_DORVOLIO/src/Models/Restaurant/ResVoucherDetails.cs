/*
 * Holds one line of a voucher's history: its date, voucher, linked order, amount, handler and
 * type. FreeSql maps it, Newtonsoft.Json serializes it, and BootstrapBlazor's AutoGenerateColumn
 * attributes decide how generated tables and forms show each property. Every setter skips equal
 * values and otherwise stores the value and calls OnPropertyChanged. Serialization is opt-in, so
 * VoucherID and CustomerID, which lack JsonProperty, are left out of JSON.
 */
using FreeSql.DataAnnotations;
using BootstrapBlazor.Components;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.Diagnostics;
namespace DORVOLIO.Models.Restaurant;

[JsonObject(MemberSerialization.OptIn)]
public class ResVoucherDetails : Dto.DataTableBase
{
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int id;
    /// <summary>
    /// Each new instance is stamped with the local time at construction until something assigns a
    /// different value.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private DateTime? orderdate = DateTime.Now;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int voucherid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string customerid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int? orderid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? total;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string userid;
    /// <summary>
    /// New instances start with ResVoucherDetailsType.充值 rather than null.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private ResVoucherDetailsType? type = ResVoucherDetailsType.充值;

    #region lg:属性

    /// <summary>
    /// 编号
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false, DefaultSortOrder = SortOrder.Desc, DefaultSort = true)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    public int ID
    {
        // The column is hidden and cannot be edited, but it is the default sort key in descending
        // order. Because the database assigns identity values, the highest IDs appear first.
        get => id;
        set
        {
            if (id == value) return;
            id = value;
            OnPropertyChanged(cd.ID);
        }
    }

    /// <summary>
    /// 日期
    /// </summary>    
    [JsonProperty]
    [DisplayName("日期")]
    [AutoGenerateColumn(FormatString = "yyyy-MM-dd HH:mm:ss", TextWrap = false, Width = 155)]
    public DateTime? OrderDate
    {
        // The display format uses a 24-hour clock with seconds.
        get => orderdate;
        set
        {
            if (orderdate == value) return;
            orderdate = value;
            OnPropertyChanged(cd.OrderDate);
        }
    }

    /// <summary>
    /// 代金券编号
    /// </summary>
    [DisplayName("代金券编号")]
    public int VoucherID
    {
        // Without JsonProperty this value is not serialized. It is still the key that
        // ResVouchers.Details uses to find its lines.
        get => voucherid;
        set
        {
            if (voucherid == value) return;
            voucherid = value;
            OnPropertyChanged(cd.VoucherID);
        }
    }

    /// <summary>
    /// 操作
    /// </summary>
    [DisplayName("操作")]
    public string CustomerID
    {
        get => customerid;
        set
        {
            if (string.Equals(customerid, value, StringComparison.Ordinal)) return;
            customerid = value;
            OnPropertyChanged(cd.CustomerID);
        }
    }

    /// <summary>
    /// 关联单据
    /// </summary>    
    [JsonProperty]
    [DisplayName("关联单据")]
    public int? OrderID
    {
        get => orderid;
        set
        {
            if (orderid == value) return;
            orderid = value;
            OnPropertyChanged(cd.OrderID);
        }
    }

    /// <summary>
    /// 总金额金额
    /// </summary>    
    [DisplayName("金额")]
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    public decimal? Total
    {
        // The value is stored with four fractional digits but shown with format N2. For example,
        // 12.3456 displays as 12.35, and 1234.5 displays as 1,234.50 under a culture that groups
        // digits with commas.
        get => total;
        set
        {
            if (total == value) return;
            total = value;
            OnPropertyChanged(cd.Total);
        }
    }

    /// <summary>
    /// 经手人
    /// </summary>    
    [DisplayName("经手人")]
    [AutoGenerateColumn(Readonly = true)]
    [JsonProperty]
    public string UserID
    {
        get => userid;
        set
        {
            if (string.Equals(userid, value, StringComparison.Ordinal)) return;
            userid = value;
            OnPropertyChanged(cd.UserID);
        }
    }

    /// <summary>
    /// 类型
    /// </summary>    
    [DisplayName("类型")]
    [AutoGenerateColumn(IsPopover = true, Width = 80)]
    [Column(MapType = typeof(int?))]
    [JsonProperty]
    public ResVoucherDetailsType? Type
    {
        // MapType int? stores the enum as its nullable integer value rather than its name.
        // Renumbering or reordering the enum members therefore changes how existing rows read
        // back.
        get => type;
        set
        {
            if (type == value) return;
            type = value;
            OnPropertyChanged(cd.Type);
        }
    }
    #endregion lg:属性
}
