/*
 * Lets .NET code subscribe delegates to events raised by a COM object through the standard COM
 * connection-point mechanism. The constructor keeps only the object's IConnectionPointContainer,
 * and the first add call runs Init, which looks up the event connection point and creates the list
 * of sink helpers. Each add call creates a new sink helper carrying one delegate, registers it
 * with Advise, stores the returned cookie on it and appends it to the list. Each remove call finds
 * a helper holding an equal delegate, unregisters it by cookie and, when it was the only helper,
 * releases the connection point so that the next add starts again from Init. Every add and remove
 * runs under a lock on this instance, so they are serialized against each other.
 */
#pragma warning disable 1591

namespace DLLTPVPCLATENTELib {
    
    
    /// <summary>
    /// _ITpvpImplantadoEvents_EventProvider
    /// </summary>
    internal sealed partial class _ITpvpImplantadoEvents_EventProvider : _ITpvpImplantadoEvents_Event, System.IDisposable {
        
        /// <summary>
        /// Set only by the constructor and used only by Init to look up the connection point, so it
        /// must be a non-null IConnectionPointContainer before the first add call.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one sink helper per successful add call, in subscription order. It is null before
        /// the first add and again after the last helper is removed; remove methods do nothing
        /// while it is null.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null until Init runs and again after the last helper is removed. Every add method checks
        /// it to decide whether Init must run first. It is set together with the helper list, so
        /// within the lock both are either null or both set.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Called only from add methods, under the lock and only while the connection point is
        /// null. It always creates a new empty helper list, which is safe because the list is null
        /// whenever the connection point is null.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP;
            // A fixed 16-byte identifier passed by reference to FindConnectionPoint to select
            // which outgoing interface's connection point is wanted; it is a local because that
            // call takes it by ref.
            System.Guid tmp = new System.Guid(new byte[] {
                        244,
                        117,
                        92,
                        177,
                        107,
                        193,
                        148,
                        68,
                        164,
                        71,
                        94,
                        132,
                        118,
                        166,
                        99,
                        100});
            // If the container does not support this identifier the call fails and the exception
            // reaches the caller, leaving both the connection point and the list null, so a later
            // add tries Init again.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tmp, out pCP);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCP));
            // Created only after the connection point lookup succeeds, so a failed lookup never
            // leaves a list without a connection point.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Each call makes a separate COM subscription, even for a delegate already added. Adding
        /// the same delegate twice gives two helpers and two cookies, and each remove call takes
        /// away at most one of them. A null delegate is stored as well, but no remove call can
        /// match it later.
        /// </summary>
        public void add_EsperandoTarjeta(_ITpvpImplantadoEvents_EsperandoTarjetaEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                // The helper is the sink object handed to the COM source; only its
                // EsperandoTarjeta delegate field is set here, so its other delegate fields stay
                // null and remove methods for other events skip it.
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                // Advise runs before the helper is stored; if it throws, nothing is added to the
                // list and the connection point stays initialized for the next attempt.
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                // The cookie returned by Advise is the only handle that Unadvise accepts later, so
                // it must be kept with the helper it belongs to.
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_EsperandoTarjetaDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Scans the helper list from the start for the first helper whose EsperandoTarjeta
        /// delegate equals the argument, using delegate equality, so a delegate built again from
        /// the same target and method also matches. With no match, or with a null argument, nothing
        /// changes.
        /// </summary>
        public void remove_EsperandoTarjeta(_ITpvpImplantadoEvents_EsperandoTarjetaEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    // The count is read once before the loop. For example, with 3 helpers and a
                    // match at index 1, RemoveAt(1) leaves 2, Unadvise uses that helper's cookie,
                    // and because 1 < 3 the loop breaks at once.
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    // An empty list skips the do-while, which would otherwise read index 0 before
                    // checking the bound.
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            // The null check skips helpers created for other events, whose
                            // EsperandoTarjeta field was never set.
                            if (((SinkHelper.m_EsperandoTarjetaDelegate != null) 
                                        && SinkHelper.m_EsperandoTarjetaDelegate.Equals(Delegate))) {
                                // The helper leaves the list before Unadvise, so if Unadvise
                                // throws, the helper is already gone from the list even though the
                                // source may still hold it.
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                // When more than one helper existed, only this subscription is
                                // removed and the shared connection point stays open for the rest.
                                if ((1 < Counter)) {
                                    break;
                                }
                                // Reached only when the list held a single helper: with Counter 1
                                // and a match at index 0, the connection point is released and
                                // both fields are set to null, then i becomes 1 and the loop ends.
                                // The next add call runs Init again.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Works like add_EsperandoTarjeta, but the new helper carries the CargandoClaves delegate
        /// and every call adds its own Advise subscription.
        /// </summary>
        public void add_CargandoClaves(_ITpvpImplantadoEvents_CargandoClavesEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_CargandoClavesDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first helper whose CargandoClaves delegate equals the argument; helpers for
        /// other events have a null CargandoClaves field and are skipped.
        /// </summary>
        public void remove_CargandoClaves(_ITpvpImplantadoEvents_CargandoClavesEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_CargandoClavesDelegate != null) 
                                        && SinkHelper.m_CargandoClavesDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                // With more helpers left, only this subscription ends; with just
                                // one, the connection point is released below and the list is
                                // cleared to null.
                                if ((1 < Counter)) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Follows the same pattern as the other add methods, storing the FinTransaccion delegate
        /// on its own newly advised helper.
        /// </summary>
        public void add_FinTransaccion(_ITpvpImplantadoEvents_FinTransaccionEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_FinTransaccionDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Only the first equal FinTransaccion delegate in list order is removed when more than one
        /// helper existed, so a delegate added twice needs two remove calls.
        /// </summary>
        public void remove_FinTransaccion(_ITpvpImplantadoEvents_FinTransaccionEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_FinTransaccionDelegate != null) 
                                        && SinkHelper.m_FinTransaccionDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                // The break keeps the scan from reading past the shortened list
                                // once this helper is gone.
                                if ((1 < Counter)) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Like the other add methods, the TarjetaLeida delegate gets its own helper, cookie and
        /// list entry.
        /// </summary>
        public void add_TarjetaLeida(_ITpvpImplantadoEvents_TarjetaLeidaEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_TarjetaLeidaDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first matching TarjetaLeida subscription; with no helpers or no match,
        /// nothing changes and nothing is unadvised.
        /// </summary>
        public void remove_TarjetaLeida(_ITpvpImplantadoEvents_TarjetaLeidaEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_TarjetaLeidaDelegate != null) 
                                        && SinkHelper.m_TarjetaLeidaDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                if ((1 < Counter)) {
                                    break;
                                }
                                // Releasing the connection point here happens only when this was
                                // the last helper, leaving both fields null as they were before
                                // the first add.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Subscribes the Error delegate through a new helper; Init runs first if no connection
        /// point is held.
        /// </summary>
        public void add_Error(_ITpvpImplantadoEvents_ErrorEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_ErrorDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Same scan as the other remove methods, keyed on the Error delegate field.
        /// </summary>
        public void remove_Error(_ITpvpImplantadoEvents_ErrorEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_ErrorDelegate != null) 
                                        && SinkHelper.m_ErrorDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                // For example, with 2 helpers and a match at index 0, the helper
                                // is unadvised and the loop stops, leaving one helper and the
                                // connection point open.
                                if ((1 < Counter)) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Subscribes the HayDcc delegate with its own helper and cookie, as the other add methods
        /// do.
        /// </summary>
        public void add_HayDcc(_ITpvpImplantadoEvents_HayDccEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_HayDccDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first helper whose HayDcc delegate equals the argument.
        /// </summary>
        public void remove_HayDcc(_ITpvpImplantadoEvents_HayDccEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_HayDccDelegate != null) 
                                        && SinkHelper.m_HayDccDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                if ((1 < Counter)) {
                                    break;
                                }
                                // Only a single-helper list reaches this release, after which the
                                // next add calls Init again.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Subscribes the HayOpcionesPago delegate through a new advised helper.
        /// </summary>
        public void add_HayOpcionesPago(_ITpvpImplantadoEvents_HayOpcionesPagoEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_HayOpcionesPagoDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first helper whose HayOpcionesPago delegate equals the argument, unadvising
        /// it by its stored cookie.
        /// </summary>
        public void remove_HayOpcionesPago(_ITpvpImplantadoEvents_HayOpcionesPagoEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_HayOpcionesPagoDelegate != null) 
                                        && SinkHelper.m_HayOpcionesPagoDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                if ((1 < Counter)) {
                                    break;
                                }
                                // When the removed helper was the only one, the shared connection
                                // point is released and the list is dropped.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Subscribes the HayDccPinPad delegate through a new advised helper appended to the list.
        /// </summary>
        public void add_HayDccPinPad(_ITpvpImplantadoEvents_HayDccPinPadEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_HayDccPinPadDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first helper whose HayDccPinPad delegate equals the argument.
        /// </summary>
        public void remove_HayDccPinPad(_ITpvpImplantadoEvents_HayDccPinPadEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_HayDccPinPadDelegate != null) 
                                        && SinkHelper.m_HayDccPinPadDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                if ((1 < Counter)) {
                                    break;
                                }
                                // Release and reset happen only when the list held one helper
                                // before this call.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Subscribes the DivisaSeleccionada delegate through a new advised helper.
        /// </summary>
        public void add_DivisaSeleccionada(_ITpvpImplantadoEvents_DivisaSeleccionadaEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_DivisaSeleccionadaDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first helper whose DivisaSeleccionada delegate equals the argument.
        /// </summary>
        public void remove_DivisaSeleccionada(_ITpvpImplantadoEvents_DivisaSeleccionadaEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_DivisaSeleccionadaDelegate != null) 
                                        && SinkHelper.m_DivisaSeleccionadaDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                if ((1 < Counter)) {
                                    break;
                                }
                                // Last-subscriber path: the connection point is released and both
                                // fields return to null.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }
        
        /// <summary>
        /// Subscribes the HayFirma delegate through a new advised helper, under the same lock as
        /// all other add and remove calls.
        /// </summary>
        public void add_HayFirma(_ITpvpImplantadoEvents_HayFirmaEventHandler Delegate) {
            lock(this) {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _ITpvpImplantadoEvents_SinkHelper SinkHelper = new _ITpvpImplantadoEvents_SinkHelper();
                int Cookie = 0;
                this.m_ConnectionPoint.Advise(((object)(SinkHelper)), out Cookie);
                SinkHelper.m_dwCookie = Cookie;
                SinkHelper.m_HayFirmaDelegate = Delegate;
                this.m_aEventSinkHelpers.Add(((object)(SinkHelper)));
            }
        }
        
        /// <summary>
        /// Removes the first helper whose HayFirma delegate equals the argument, following the same
        /// rules as the other remove methods.
        /// </summary>
        public void remove_HayFirma(_ITpvpImplantadoEvents_HayFirmaEventHandler Delegate) {
            lock(this) {
                if ((this.m_aEventSinkHelpers != null)) {
                    int Counter = this.m_aEventSinkHelpers.Count;
                    int i = 0;
                    if ((0 < Counter)) {
                        do {
                            _ITpvpImplantadoEvents_SinkHelper SinkHelper = ((_ITpvpImplantadoEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((SinkHelper.m_HayFirmaDelegate != null) 
                                        && SinkHelper.m_HayFirmaDelegate.Equals(Delegate))) {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                                if ((1 < Counter)) {
                                    break;
                                }
                                // Reached only when the single remaining helper is removed, so
                                // later subscriptions start again from Init.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            i = (i + 1);
                        }
                        while ((i < Counter));
                    }
                }
            }
        }

        /// <summary>
        /// The container is cast at construction, so an object that is not an
        /// IConnectionPointContainer fails here rather than at the first subscription. No
        /// connection point is looked up until an add call.
        /// </summary>
        public _ITpvpImplantadoEvents_EventProvider(object container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }

        /// <summary>
        /// Runs this object's finalization logic directly, then suppresses the finalizer so the
        /// garbage collector does not run it a second time.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}

#pragma warning restore 1591
