using System.Reflection;

namespace DORVOLIO
{
    public static class PropertyInfoExtensions
    {
        /// <summary>
        /// Checks the getter, or the setter when the property is write-only.
        /// </summary>
        public static bool IsStatic(this PropertyInfo p)
        {
            var mInfoGetMethod = p.GetMethod ?? p.SetMethod;
            return mInfoGetMethod.IsStatic;
        }
    }
}
