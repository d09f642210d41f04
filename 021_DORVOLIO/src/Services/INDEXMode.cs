namespace DORVOLIO.Services
{
    /// <summary>The kind of index TableDta_INDEX writes: NONCLUSTERED, CLUSTERED, or else UNIQUE.</summary>
    public enum INDEXMode
    {
        非聚集索引NONCLUSTERED,
        聚集索引CLUSTERED,
        唯一索引UNIQUE
    }
}
