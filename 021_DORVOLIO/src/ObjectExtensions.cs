using System;
using System.Globalization;

namespace DORVOLIO
{
    public static class ObjectExtensions
    {
        /// <summary>
        /// A value read back from the database (a count, a string of digits) as an int; null, DBNull or text that is no
        /// number give 0.
        /// </summary>
        public static int ToInt(this object value)
        {
            if (value == null || value is DBNull)
                return 0;
            if (value is IConvertible && !(value is string))
            {
                try { return Convert.ToInt32(value, CultureInfo.InvariantCulture); } catch { return 0; }
            }
            return int.TryParse(value.ToString().Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, out var i) ? i : 0;
        }

        /// <summary>The date and time written out in full, as the sync log shows it.</summary>
        public static string ToStringLong(this DateTime value) => value.ToString("yyyy-MM-dd HH:mm:ss");
    }
}
