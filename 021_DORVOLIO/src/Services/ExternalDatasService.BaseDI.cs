namespace DORVOLIO.Services
{
    /// <summary>
    /// The external-data service of the container: 007's BaseDI takes it and calls none of its members.
    /// </summary>
    public partial class ExternalDatasService
    {
    }
}
