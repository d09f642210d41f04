/*
 * Maps the Products table as a product image record: identity, user code, raw image bytes and a
 * picture stamp string. DisableSyncStructure keeps FreeSql from changing the table's schema. Only
 * JsonProperty members are serialized, and all four are marked, so the image bytes travel in JSON
 * as well.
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
/// 商品表
/// </summary>
[AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
[Index("uk_BarCode", "BarCode", true)]
[Index("uk_UserCode", nameof(UserCode), true)]
[JsonObject(MemberSerialization.OptIn)]
[Table(Name = "Products", DisableSyncStructure = true)]
public class ResProductsImage : DataTableBase
{
    #region 属性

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
            if (_productID == value) return;
            _productID = value;
            OnPropertyChanged(Columns.ProductID);
        }
    }

    string _userCode;
    /// <summary>
    /// 商品编码
    /// </summary>
    [Required]
    [AutoGenerateColumn(Order = 5)]
    [JsonProperty]
    [Column(StringLength = 128, Position = 1), DisplayName("编号")]
    public string UserCode
    {
        get => _userCode;
        set
        {
            // Ordinal comparison, so a change only in letter case still counts as an edit.
            if (string.Equals(_userCode, value, StringComparison.Ordinal)) return;
            _userCode = value;
            OnPropertyChanged(Columns.UserCode);
        }
    }

    byte[] _image;
    [JsonProperty]
    public byte[] Image
    {
        get => _image;
        set
        {
            // For arrays, Equals compares references. Assigning a new array with identical bytes
            // still raises a notification, while changing bytes inside the current array raises
            // none.
            if (Equals(_image, value)) return;
            _image = value;
            OnPropertyChanged(Columns.Image);
        }
    }

    string _picture;
    [AutoGenerateColumn(Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
    [JsonProperty]
    [Column(StringLength = -1), DisplayName("图片戳")]
    public string Picture
    {
        get => _picture;
        set
        {
            if (string.Equals(_picture, value, StringComparison.Ordinal)) return;
            _picture = value;
            OnPropertyChanged(Columns.Picture);
        }
    }
    #endregion
}
