namespace DalsaVex
{
    /// <summary>
    /// Values of the enum column ordenadorejecutando.ProgramaID.
    /// </summary>
    public enum ordenadorejecutandoPROGRAMAID
    {
        DalsaVext = 1,
    }
}
