namespace DORVOLIO.Services
{
    /// <summary>
    /// The cache service of the container: 007's BaseDI asks for it where it is registered (GetService) and calls
    /// none of its members.
    /// </summary>
    public partial class CacheService
    {
    }
}
