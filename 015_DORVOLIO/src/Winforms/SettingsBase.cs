/*
 * Holds private integer, date, flag and string fields for a settings class that raises
 * property-change notifications, and exposes a static InstanceBase accessor.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using BootstrapBlazor.Components;

namespace DORVOLIO.Winforms;

public partial class SettingsBase:INotifyPropertyChanged
{
    #region 业务

    /// <summary>
    /// Like every field in this region, this one is hidden from debugger variable windows, so
    /// inspecting an instance does not list it.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int xh;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime yu;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int zd;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aah;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime aif;

    /// <summary>
    /// String fields start as null until something assigns them, because none of these declarations
    /// has an initializer.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ate;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ati;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ats;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aul;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aux;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string avo;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string awg;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string axz;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aya;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ayh;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ayy;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string azb;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string azc;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string bay;

      #endregion

	/// <summary>
	/// NonSerialized keeps the handler delegate, and the subscribers it references, out of
	/// serializers that honour this attribute.
	/// </summary>
	[NonSerialized]
	private PropertyChangedEventHandler _PropertyChanged;

	/// <summary>
	/// Each read returns lazyInstanceBase.Value, so callers reach the instance without holding
	/// their own reference.
	/// </summary>
	public static SettingsBase InstanceBase => lazyInstanceBase.Value;


}
