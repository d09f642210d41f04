namespace DORVOLIO.Services
{
    /// <summary>
    /// The import and export service of the container: the forms of 007 take it (FormBase, BaseDI) and hand it on;
    /// they call none of its members.
    /// </summary>
    public partial class ImportExportsService
    {
    }
}
