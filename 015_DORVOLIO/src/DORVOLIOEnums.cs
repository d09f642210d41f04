using System.ComponentModel;

namespace DORVOLIO
{
    /// <summary>
    /// 付款方式
    /// </summary>
    public enum PayMode
    {
        现金,
    }

    /// <summary>
    /// Kind of picture an upload belongs to.
    /// </summary>
    public enum UploadPhotoType
    {
        avatar,
        Allergen,
        ProductAdds,
    }

    /// <summary>
    /// How the options of a product are picked.
    /// </summary>
    public enum OptionType
    {
        Single,
        Multiple,
        MultipleCompact,
        MultipleQty,
        MultipleSelect,
        Optional,
        ReadOnly,
        Input,
    }

    /// <summary>
    /// What an uploaded OBS file belongs to.
    /// </summary>
    public enum enumObsFile
    {
        Order,
    }

    /// <summary>
    /// Search groups of the generated tables.
    /// </summary>
    public enum SearchGroupEnum
    {
        Normal,
    }

    public enum 报表类型
    {
        日报表,
    }
}
