/*
 * Maps one expense item name to the CostName table, with opt-in JSON serialization and setters
 * that call OnPropertyChanged only when the value actually changes.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant;
[JsonObject(MemberSerialization.OptIn)]
[FreeSql.DataAnnotations.Table(Name = "CostName")]
public class ResCostName() : Dto.DataTableBase()
{
    /// <summary>
    /// Assigns through the Name setter rather than the field, so a non-null name differs from the
    /// initial null and raises a notification, while passing null leaves the value unchanged and
    /// raises none.
    /// </summary>
    public ResCostName(string name) : this()
    {
        Name = name;
    }

    /// <summary>
    /// 标识
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    public int ID
    {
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
    [JsonProperty]
    [DisplayName("项目")]
    public string Name
    {
        get => name;
        set
        {
            if (string.Equals(name, value, StringComparison.Ordinal)) return;
            name = value;
            OnPropertyChanged(nameof(Name));
        }
    }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string name;
}
