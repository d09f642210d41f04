/*
 * Maps user account rows of the Config table, with a login name, a password, permission flags, a
 * disabled flag and display colours, for editing in generated tables and forms. FreeSql reads and
 * writes the existing table without changing its schema, and DataTableBase supplies change
 * notification.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using PropertyChanged;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto;

[FreeSql.DataAnnotations.Table(Name = "Config", DisableSyncStructure = true)]
[AddINotifyPropertyChangedInterface]
public class ConfigNameRes : DataTableBase
{
    /// <summary>
    /// Identity column assigned by the database, so it is read-only on add and on edit and is
    /// hidden; Order -1 puts it ahead of the other generated columns.
    /// </summary>
    [AutoGenerateColumn(Order = -1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
    [JsonProperty]
    [Column(IsIdentity = true, Position = 1)]
    [DisplayName("ID")]
    public int EmployeeID { get; set; }

    [JsonProperty]
    [Column(StringLength = 50, Position = 2)]
    [DisplayName("用户名")]
    public string UserID { get; set; }

    /// <summary>
    /// Form-only field: Column(IsIgnore) keeps FreeSql from reading or writing it, and it is edited
    /// with a password box while hidden from the grid.
    /// </summary>
    [DisplayName("密码")]
    [AutoGenerateColumn(Visible = false, ComponentType = typeof(BootstrapPassword))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    public string Password { get; set; }

    /// <summary>
    /// The stored password column; Ignore removes it from the generated columns, so it is never
    /// shown or edited directly.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonProperty]
    [Column(StringLength = 50, Position = 3)]
    [DisplayName("密码")]
    public string UserPW { get; set; }

    [JsonProperty]
    [DisplayName("商品")]
    public bool EditProduct { get; set; }

    [JsonProperty]
    [DisplayName("店长")]
    public bool Manager { get; set; }

    /// <summary>
    /// The property is named ConfigK but maps to the Config column of the table.
    /// </summary>
    [JsonProperty]
    [Column(Name = "Config", Position = 4)]
    [DisplayName("管理员")]
    public bool ConfigK { get; set; }

    [JsonProperty]
    [Column(Position = 5)]
    [DisplayName("禁用")]
    public bool User_hide { get; set; }

    /// <summary>
    /// Colour strings edited with a colour picker in an 80-wide column; the text colour below stays
    /// hidden by default.
    /// </summary>
    [AutoGenerateColumn(ComponentType = typeof(ColorPicker), Width = 80)]
    [JsonProperty]
    [Column(StringLength = 128)]
    [DisplayName("背景颜色")]
    public string Color { get; set; }

    [AutoGenerateColumn(ComponentType = typeof(ColorPicker), Width = 80, Visible = false)]
    [JsonProperty]
    [Column(StringLength = 128)]
    [DisplayName("文字颜色")]
    public string ForeColor { get; set; }
}
