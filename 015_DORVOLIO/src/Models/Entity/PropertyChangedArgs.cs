using System.ComponentModel;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// Cached change notices of the properties that raise them through this class.
    /// </summary>
    internal static class cdProducts
    {
    }
}
