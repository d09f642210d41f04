using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using PropertyChanged;

/// <summary>
/// The state a machine's service shows while it works (006's CashlogyConnectorService binds its screens to these).
/// </summary>
public partial class BaseService<T>
{
    [AlsoNotifyFor(nameof(IsRefreshingInv))]
    public bool IsRefreshing { get; set; }

    public bool IsRefreshingInv => !IsRefreshing;

    public string FootInfo { get; set; }

    public bool IsConnected { get; set; }

    public bool IsError { get; set; }

    /// <summary>
    /// Stores the value and tells the bindings, when it changed.
    /// </summary>
    protected bool SetProperty<TValue>(ref TValue storage, TValue value, [CallerMemberName] string propertyName = null)
    {
        if (EqualityComparer<TValue>.Default.Equals(storage, value)) return false;
        storage = value;
        PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(propertyName));
        return true;
    }
}
