/*
 * Concrete option row that adds an auto-increment OptionID key to the product and add-on link it
 * inherits, and reuses every fallback display column from the base class.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using BootstrapBlazor.Components;

namespace DORVOLIO.Models.Restaurant;

public class ResProductOptionsII : ResProductOptionsBase
{
    #region 属性

    /// <summary>
    /// Hidden from the grid and from the add and edit forms, because the database assigns it.
    /// </summary>
    int _optionID;
    /// <summary>
    /// 选项ID， QTY/RadioBoxList/CheckBoxList
    /// </summary>
    [AutoGenerateColumn(Visible = false, IsVisibleWhenEdit = false, IsVisibleWhenAdd = false)]
    [JsonProperty]
    [Column(IsIdentity = true)]
    public int OptionID
    {
        get => _optionID;
        set
        {
            if (_optionID == value) return;
            _optionID = value;
            OnPropertyChanged(Columns.OptionID);
        }
    }
    #endregion
}
