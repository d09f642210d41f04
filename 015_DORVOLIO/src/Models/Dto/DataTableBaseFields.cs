using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Reflection;
using System.Runtime.CompilerServices;
using DORVOLIO.LiHai;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto;

/// <summary>
/// Values kept by property name (StField), computed values (GetField) and the change notice of the
/// property being set (PropertyChangedCurrentInfo).
/// </summary>
public partial class DataTableBase
{
    [JsonIgnore]
    private readonly Dictionary<string, object> _fields = new Dictionary<string, object>();

    /// <summary>
    /// The value stored for the calling property, or the default of its type.
    /// </summary>
    protected dynamic StField([CallerMemberName] object propertyName = null)
    {
        var name = (string)propertyName;
        if (_fields.TryGetValue(name, out var value)) return value;
        var type = GetType().GetProperty(name, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic)?.PropertyType;
        return type != null && type.IsValueType && Nullable.GetUnderlyingType(type) == null ? Activator.CreateInstance(type) : null;
    }

    /// <summary>
    /// Stores the value of the calling property and raises its change.
    /// </summary>
    protected void StField<T>(T value, [CallerMemberName] object propertyName = null)
        => StField(value, UI改变.无, null, null, null, (string)propertyName);

    /// <summary>
    /// Stores the value of the calling property and raises the change of the named property.
    /// </summary>
    protected void StField<T>(T value, string alsoChanged, [CallerMemberName] string propertyName = null)
        => StField(value, UI改变.无, alsoChanged, null, null, propertyName);

    /// <summary>
    /// Stores the value of the calling property and raises its change and those of the named properties.
    /// </summary>
    protected void StField<T>(T value, UI改变 change, string alsoChanged, string alsoChanged2 = null, string alsoChanged3 = null, [CallerMemberName] string propertyName = null)
    {
        if (_fields.TryGetValue(propertyName, out var old) && Equals(old, value)) return;
        _fields[propertyName] = value;
        var names = new List<string> { propertyName };
        foreach (var n in new[] { alsoChanged, alsoChanged2, alsoChanged3 })
            if (n != null && !names.Contains(n)) names.Add(n);
        foreach (var n in names) OnPropertyChanged(n);
    }

    /// <summary>
    /// A computed value.
    /// </summary>
    protected T GetField<T>(Func<T> compute) => compute();

    /// <summary>
    /// The change notice of the property whose setter asks for it; `with { PropertyName = … }`
    /// names another property.
    /// </summary>
    protected PropertyChangedInfo PropertyChangedCurrentInfo
    {
        [MethodImpl(MethodImplOptions.NoInlining)]
        get
        {
            var name = new StackFrame(1).GetMethod()?.Name ?? "";
            return new PropertyChangedInfo { PropertyName = name.StartsWith("set_") ? name.Substring(4) : string.Empty };
        }
    }

    /// <summary>
    /// Name of a changed property, handed to OnPropertyChanged.
    /// </summary>
    protected struct PropertyChangedInfo
    {
        public string PropertyName { get; set; }

        public static implicit operator PropertyChangedEventArgs(PropertyChangedInfo info) => new PropertyChangedEventArgs(info.PropertyName);
    }
}
