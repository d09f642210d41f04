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
    /// Print queue of a task (TaskList.Format, stored as int).
    /// </summary>
    public enum PrintingQueue
    {
        无,
    }
}
