/*
 * Gives a ConfigKey's name as key text, with each underscore turned into a hyphen.
 */
using DORVOLIO.Localization.Ini;
using DORVOLIO.EnumsRes;

namespace DORVOLIO.EnumsRes
{
    public class EnumResExt
    {
        public static string FormatConfigKey(ConfigKey key)
        {
            return $"{key}".Replace("_", "-");
        }

    }
}
