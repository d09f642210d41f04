namespace DORVOLIO.EnumsRes
{
    /// <summary>
    /// Kind of value a config key holds (configWeb.KeyType, stored as int).
    /// </summary>
    public enum KeyType
    {
        String,
        Bool,
        Text,
        Enum,
        EnumList,
        Textarea,
    }

    /// <summary>
    /// Ticket print layout; parsed from config text by EnumsTools.ToPrintTypeEnum.
    /// </summary>
    public enum PrintType
    {
        无,
    }

    /// <summary>
    /// Print queue of a task (TaskList.Format, stored as int): the A4 format 打印A4Async stores
    /// (1 = invoice, 2 = address label).
    /// </summary>
    public enum PrintingQueue
    {
        无,
        打印发票,
        打印地址标签,
    }
}
