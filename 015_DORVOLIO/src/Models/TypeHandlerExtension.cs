/*
 * Registers a FreeSql handler that stores ProductsJson values as JSON text and rebuilds them from
 * that text; AddTypeHandler must run before such values are mapped.
 */
using FreeSql.Internal;
using FreeSql.Internal.Model;
using Newtonsoft.Json;

namespace DORVOLIO.Models
{
    public class TypeHandlerExtension
    {
        public static void AddTypeHandler()
        {
            // TryAdd keeps any existing registration, so a second call has no further effect.
            Utils.TypeHandlers.TryAdd(typeof(ProductsJson), new String_ProductsJson());
        }

        private class String_ProductsJson : TypeHandler<ProductsJson>
        {
            public override object Serialize(ProductsJson value)
            {
                return JsonConvert.SerializeObject(value);
            }

            public override ProductsJson Deserialize(object value)
            {
                // The cast throws InvalidCastException if the stored value is not a string.
                return JsonConvert.DeserializeObject<ProductsJson>((string)value);
            }
        }
    }
}
