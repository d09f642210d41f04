namespace DORVOLIO.Services
{
    public static partial class ServiceCollectionExtension
    {
        /// <summary>
        /// Marks a form or control that the service container makes anew each time it is asked for.
        /// </summary>
        public interface ITransientDependency
        {
        }
    }
}
