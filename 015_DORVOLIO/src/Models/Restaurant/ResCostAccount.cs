/*
 * Maps one expense reimbursement row to the CostAccount table for FreeSql. Newtonsoft serializes
 * only the members tagged JsonProperty, and BootstrapBlazor uses the column attributes to lay out
 * the grid. Each setter compares the new value with its backing field and returns early on a
 * match, so OnPropertyChanged runs only on a real change.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant;
/// <summary>
/// 费用报销
/// </summary>
[JsonObject(MemberSerialization.OptIn)]
[Table(Name = "CostAccount")]
public class ResCostAccount : Dto.DataTableBase
{
    [AutoGenerateColumn(FormatString = "yyyy-MM-dd HH:mm:ss", TextWrap = false, Width = 155, Order = 1)]
    [JsonProperty]
    [DisplayName("日期")]
    public DateTime OrderDate
    {
        get => orderDate;
        set
        {
            // DateTime.Equals compares ticks only, so two values at the same instant with
            // different Kind count as equal and raise no notification.
            if (DateTime.Equals(orderDate, value)) return;
            orderDate = value;
            OnPropertyChanged(nameof(OrderDate));
        }
    }
    /// <summary>
    /// Defaults to midnight of the local day the object is built on, so a new row shows today's
    /// date with no time part.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime orderDate = DateTime.Now.Date;

    /// <summary>
    /// 标识
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false,
        DefaultSort = true, DefaultSortOrder = SortOrder.Desc, Order = 0)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    public int ID
    {
        // Identity column filled by the database; the grid sorts on it descending by default, so
        // the newest rows come first.
        get => id;
        set
        {
            if (id == value) return;
            id = value;
            OnPropertyChanged(nameof(ID));
        }
    }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int id;
    [AutoGenerateColumn(LookupServiceKey = "费用类型", IsPopover = true, Order = 2)]
    [JsonProperty]
    [DisplayName("项目")]
    public string Name
    {
        get => name;
        set
        {
            // Ordinal comparison treats "Rent" and "rent" as different, so a change of case alone
            // raises a notification.
            if (string.Equals(name, value, StringComparison.Ordinal)) return;
            name = value;
            OnPropertyChanged(nameof(Name));
        }
    }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string name;

    [AutoGenerateColumn(Visible = false, Readonly = true, Order = 3)]
    [JsonProperty]
    [DisplayName("经手人")]
    public string UserID
    {
        get => userID;
        set
        {
            if (string.Equals(userID, value, StringComparison.Ordinal)) return;
            userID = value;
            OnPropertyChanged(nameof(UserID));
        }
    }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string userID;
    /// <summary>
    /// Stored with three decimals but shown with two, so 1234.567 displays as 1,234.57 in an en-US
    /// culture while the database keeps the third digit.
    /// </summary>
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Order = 4)]
    [JsonProperty]
    [Column(DbType = "numeric(18,3)")]
    [DisplayName("金额")]
    public decimal Total
    {
        get => total;
        set
        {
            if (decimal.Equals(total, value)) return;
            total = value;
            OnPropertyChanged(nameof(Total));
        }
    }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal total;

}
