/*
 * Base class for table rows that raises PropertyChanged, and it marks the generated tables of its
 * subclasses as searchable, filterable and sortable. SetProperty changes a backing field and
 * notifies only when the value really changes.
 */
using System;
using System.ComponentModel;
using PropertyChanged;
using System.ComponentModel.DataAnnotations;
using BootstrapBlazor.Components;
using System.Runtime.CompilerServices;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.Collections.Generic;
namespace DORVOLIO.Models.Dto;

[AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
[AddINotifyPropertyChangedInterface]
public partial class DataTableBase : INotifyPropertyChanged
{
    /// <summary>
    /// Same as the overload below, but with onChanged placed before propertyName, so a callback can
    /// be passed positionally while the compiler still fills in the caller's name.
    /// </summary>
    protected bool SetProperty<T>(ref T backingStore, T value, Action onChanged, [CallerMemberName] string propertyName = "", bool force = false)
        => SetProperty(ref backingStore, value, propertyName, onChanged, force);

    /// <summary>
    /// Stores the value and returns true only when it differs under the default comparer or when
    /// force is set. onChanged runs before PropertyChanged, so handlers see its effects; for
    /// example, setting 3 over 3 returns false and raises nothing.
    /// </summary>
    protected bool SetProperty<T>(ref T backingStore, T value, [CallerMemberName] string propertyName = "", Action onChanged = null, bool force = false)
    {
        if (!force && EqualityComparer<T>.Default.Equals(backingStore, value))
        {
            return false;
        }

        backingStore = value;
        onChanged?.Invoke();
        OnPropertyChanged(propertyName);
        return true;
    }

    public event PropertyChangedEventHandler PropertyChanged;

    protected void OnPropertyChanged([CallerMemberName] string propertyName = null)
        => OnPropertyChanged(new PropertyChangedEventArgs(propertyName));

    /// <summary>
    /// Virtual so that subclasses can intercept every notification; the null-conditional call skips
    /// raising when nothing has subscribed.
    /// </summary>
    protected virtual void OnPropertyChanged(PropertyChangedEventArgs eventArgs)
        => PropertyChanged?.Invoke(this, eventArgs);
}
