using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;

namespace DORVOLIO
{
    /// <summary>
    /// Text of enum values: the Description attribute, else the member name.
    /// </summary>
    public static class EnumExtensions
    {
        /// <summary>
        /// The Description of the value, or its name when it has none.
        /// </summary>
        public static string GetDescription(this Enum value)
        {
            if (value == null) return null;
            var field = value.GetType().GetField(value.ToString());
            var attr = field?.GetCustomAttributes(typeof(DescriptionAttribute), false).OfType<DescriptionAttribute>().FirstOrDefault();
            return attr?.Description ?? value.ToString();
        }

        /// <summary>
        /// The text an API expects for the value: its Description, or its name when it has none.
        /// </summary>
        public static string GetEnumName(this Enum value) => value.GetDescription();

        /// <summary>
        /// For each value of the enum: { its description (or name), its number }.
        /// </summary>
        public static List<string[]> GetEnumValueAndDescriptions(Type enumType)
            => Enum.GetValues(enumType).Cast<Enum>()
                .Select(v => new[] { v.GetDescription(), Convert.ToInt64(v).ToString() })
                .ToList();
    }
}
