/*
 * Holds one voucher account with its customer ID, company name, cash amount, dates, last order and
 * enabled flag. FreeSql maps it, opt-in Newtonsoft.Json serializes it, and a BootstrapBlazor table
 * displays it. Details is a FreeSql navigation to the ResVoucherDetails rows whose VoucherID
 * points at this voucher. CashIn is serialized and displayed but not persisted, so whatever fills
 * it must do so outside the table mapping. Setters follow the same pattern as the other models:
 * compare, store, then call OnPropertyChanged.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;
namespace DORVOLIO.Models.Restaurant;

[JsonObject(MemberSerialization.OptIn)]
public class ResVouchers : Dto.DataTableBase
{
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int id;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string customerid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string companyname;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? cash;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? cashIn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private DateTime? createdate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private DateTime? lastdate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int? lastorderid;
    /// <summary>
    /// New vouchers start enabled.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private bool enable = true;
    /// <summary>
    /// New instances start with UserID set to 1 rather than null.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int? userid = 1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private List<ResVoucherDetails> details;

    #region lg:属性
    /// <summary>
    /// 编号
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    public int ID
    {
        get => id;
        set
        {
            if (id == value) return;
            id = value;
            OnPropertyChanged(cd.ID);
        }
    }

    /// <summary>
    /// 卡号
    /// </summary>
    [DisplayName("卡号")]
    [Required]
    [JsonProperty]
    [Column(StringLength = 50)]
    public string CustomerID
    {
        // Required rejects null, empty and whitespace-only strings during DataAnnotations
        // validation, so a value must be supplied. The mapped column holds up to 50 characters.
        get => customerid;
        set
        {
            if (string.Equals(customerid, value, StringComparison.Ordinal)) return;
            customerid = value;
            OnPropertyChanged(cd.CustomerID);
        }
    }

    /// <summary>
    /// 客户
    /// </summary>
    [DisplayName("客户")]
    [Required]
    [JsonProperty]
    public string CompanyName
    {
        // This property is also required, but it sets no StringLength, so its column width comes
        // from FreeSql's default.
        get => companyname;
        set
        {
            if (string.Equals(companyname, value, StringComparison.Ordinal)) return;
            companyname = value;
            OnPropertyChanged(cd.CompanyName);
        }
    }

    /// <summary>
    /// 现金
    /// </summary>    
    [DisplayName("金额")]
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")]
    public decimal? Cash
    {
        // The amount is hidden on the add form and read-only on edit, so the generated forms never
        // change it. It is stored as decimal(19,4).
        get => cash;
        set
        {
            if (cash == value) return;
            cash = value;
            OnPropertyChanged(cd.Cash);
        }
    }

    /// <summary>
    /// 充值现金(多次充值累计)
    /// </summary>
    [DisplayName("充值金额")]
    [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
    [JsonProperty]
    [Column(IsIgnore = true)]
    public decimal? CashIn
    {
        // IsIgnore keeps CashIn out of the database mapping. JsonProperty still serializes it, and
        // the table still shows it. It is hidden on both the add and edit forms, so it holds a
        // value only while code sets it on the object.
        get => cashIn;
        set
        {
            if (cashIn == value) return;
            cashIn = value;
            OnPropertyChanged(cd.CashIn);
        }
    }

    /// <summary>
    /// 创建日期
    /// </summary>    
    [DisplayName("启用时间")]
    [AutoGenerateColumn(IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
    [JsonProperty]
    public DateTime? CreateDate
    {
        get => createdate;
        set
        {
            if (createdate == value) return;
            createdate = value;
            OnPropertyChanged(cd.CreateDate);
        }
    }

    /// <summary>
    /// 最后使用日期
    /// </summary>    
    [DisplayName("最后使用日期")]
    [AutoGenerateColumn(IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
    public DateTime? LastDate
    {
        // LastDate and UserID lack JsonProperty, so opt-in serialization leaves them out of JSON
        // even though they are mapped and shown.
        get => lastdate;
        set
        {
            if (lastdate == value) return;
            lastdate = value;
            OnPropertyChanged(cd.LastDate);
        }
    }

    /// <summary>
    /// 最后使用单据号
    /// </summary>
    [DisplayName("最后使用单据")]
    [AutoGenerateColumn(IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
    [JsonProperty]
    public int? LastOrderID
    {
        get => lastorderid;
        set
        {
            if (lastorderid == value) return;
            lastorderid = value;
            OnPropertyChanged(cd.LastOrderID);
        }
    }

    /// <summary>
    /// 启用
    /// </summary>
    [DisplayName("启用")]
    [JsonProperty]
    [Column(StringLength = 50)]
    public bool Enable
    {
        get => enable;
        set
        {
            if (enable == value) return;
            enable = value;
            OnPropertyChanged(cd.Enable);
        }
    }

    /// <summary>
    /// 经手人
    /// </summary>    
    [DisplayName("操作员")]
    [AutoGenerateColumn(IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
    public int? UserID
    {
        get => userid;
        set
        {
            if (userid == value) return;
            userid = value;
            OnPropertyChanged(cd.UserID);
        }
    }

    /// <summary>
    /// 代金券使用明细
    /// </summary>	
    [AutoGenerateColumn(Ignore = true)]
    [Navigate(nameof(ResVoucherDetails.VoucherID))]
    public virtual List<ResVoucherDetails> Details
    {
        // Navigate binds this list to the ResVoucherDetails rows whose VoucherID matches this
        // voucher's key, and AutoGenerateColumn Ignore keeps it out of generated tables.
        get => details;
        set
        {
            // Equals on two lists compares references. Assigning a new list with the same items
            // still counts as a change. Reassigning the same instance returns early, even if its
            // contents were modified.
            if (Equals(details, value)) return;
            details = value;
            OnPropertyChanged(cd.Details);
        }
    }
    #endregion lg:属性
}
