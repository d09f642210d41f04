using System;
using System.Collections;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Linq;
using System.Reflection;

namespace DORVOLIO;

public static class ObjectsExtensions
{
    private const BindingFlags Members = BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Instance;

    /// <summary>
    /// The value of the named public property, or of the field of that name; null when the object has neither.
    /// </summary>
    public static object GetValue(this object obj, string name)
    {
        if (obj == null || string.IsNullOrEmpty(name)) return null;
        var type = obj.GetType();
        var property = type.GetProperty(name, BindingFlags.Public | BindingFlags.Instance);
        if (property != null && property.CanRead && property.GetIndexParameters().Length == 0) return property.GetValue(obj);
        return type.GetField(name, Members)?.GetValue(obj);
    }

    /// <summary>
    /// The value of the named field, or of the property of that name when there is no such field.
    /// </summary>
    public static object GetValueF(this object obj, string name)
    {
        if (obj == null || string.IsNullOrEmpty(name)) return null;
        var field = obj.GetType().GetField(name, Members);
        return field != null ? field.GetValue(obj) : obj.GetValue(name);
    }

    /// <summary>
    /// Sets the named property, or the field of that name; does nothing when the object has neither.
    /// </summary>
    public static void FieldSetValue(this object obj, string name, object value)
    {
        if (obj == null || string.IsNullOrEmpty(name)) return;
        var type = obj.GetType();
        var property = type.GetProperty(name, BindingFlags.Public | BindingFlags.Instance);
        if (property != null && property.CanWrite)
        {
            property.SetValue(obj, value);
            return;
        }

        type.GetField(name, Members)?.SetValue(obj, value);
    }

    /// <summary>
    /// The display name of the object's property (DisplayName, Display or Description attribute), translated by the
    /// i18n dictionary; defaultText, or the property's name, when it has none.
    /// </summary>
    public static string GetDisplayNameI(this object obj, string propertyName, string defaultText = null) =>
        obj == null ? defaultText ?? propertyName : obj.GetType().GetDisplayNameI(propertyName, defaultText);

    /// <summary>
    /// The display name of the type's property, translated; for a list type, of its items' property.
    /// </summary>
    public static string GetDisplayNameI(this Type type, string propertyName, string defaultText = null)
    {
        if (type != typeof(string) && typeof(IEnumerable).IsAssignableFrom(type))
            type = type.IsArray ? type.GetElementType() : type.GetGenericArguments().FirstOrDefault() ?? type;
        var property = string.IsNullOrEmpty(propertyName) ? null : type.GetProperty(propertyName, BindingFlags.Public | BindingFlags.Instance);
        var name = property?.GetCustomAttribute<DisplayNameAttribute>()?.DisplayName
                   ?? property?.GetCustomAttribute<DisplayAttribute>()?.Name
                   ?? property?.GetCustomAttribute<DescriptionAttribute>()?.Description;
        return name == null ? defaultText ?? propertyName : name.ToI18nText();
    }
}
