namespace DLLTPVPCLATENTELib
{
    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated, so COM callers reach this
    /// object only through _ITpvpImplantadoEvents, and FHidden marks the type as hidden in type
    /// library browsers.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _ITpvpImplantadoEvents_SinkHelper :
        global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents
    {
        /// <summary>
        /// There is one public delegate field per interface method, and each event method reads
        /// only its own field, so a null field means nobody handles that event.
        /// </summary>
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_EsperandoTarjetaEventHandler m_EsperandoTarjetaDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_CargandoClavesEventHandler m_CargandoClavesDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_FinTransaccionEventHandler m_FinTransaccionDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_TarjetaLeidaEventHandler m_TarjetaLeidaDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_ErrorEventHandler m_ErrorDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_HayDccEventHandler m_HayDccDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_HayOpcionesPagoEventHandler m_HayOpcionesPagoDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_HayDccPinPadEventHandler m_HayDccPinPadDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_DivisaSeleccionadaEventHandler m_DivisaSeleccionadaDelegate;
        public global::DLLTPVPCLATENTELib._ITpvpImplantadoEvents_HayFirmaEventHandler m_HayFirmaDelegate;
        /// <summary>
        /// Starts at 0, and nothing in this class reads or changes it afterwards; it is public so
        /// other code can store a value here.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Every event method follows this pattern: when its delegate is null the call returns
        /// doing nothing, otherwise the delegate runs synchronously on the calling thread and any
        /// exception it throws propagates back to the caller.
        /// </summary>
        public void EsperandoTarjeta()
        {
            if (m_EsperandoTarjetaDelegate != null) m_EsperandoTarjetaDelegate();
        }
        public void CargandoClaves()
        {
            if (m_CargandoClavesDelegate != null) m_CargandoClavesDelegate();
        }
        public void FinTransaccion()
        {
            if (m_FinTransaccionDelegate != null) m_FinTransaccionDelegate();
        }
        public void TarjetaLeida()
        {
            if (m_TarjetaLeidaDelegate != null) m_TarjetaLeidaDelegate();
        }
        public void Error()
        {
            // Like the other events it takes no arguments, so handlers receive no details about
            // the failure through this call.
            if (m_ErrorDelegate != null) m_ErrorDelegate();
        }
        public void HayDcc()
        {
            if (m_HayDccDelegate != null) m_HayDccDelegate();
        }
        public void HayOpcionesPago()
        {
            if (m_HayOpcionesPagoDelegate != null) m_HayOpcionesPagoDelegate();
        }
        public void HayDccPinPad()
        {
            if (m_HayDccPinPadDelegate != null) m_HayDccPinPadDelegate();
        }
        public void DivisaSeleccionada()
        {
            if (m_DivisaSeleccionadaDelegate != null) m_DivisaSeleccionadaDelegate();
        }
        public void HayFirma()
        {
            if (m_HayFirmaDelegate != null) m_HayFirmaDelegate();
        }
        /// <summary>
        /// Internal, so only code in this assembly can create a sink; these assignments match the
        /// fields' default values, leaving every event unhandled until a delegate is stored.
        /// </summary>
        internal _ITpvpImplantadoEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_EsperandoTarjetaDelegate = null;
            m_CargandoClavesDelegate = null;
            m_FinTransaccionDelegate = null;
            m_TarjetaLeidaDelegate = null;
            m_ErrorDelegate = null;
            m_HayDccDelegate = null;
            m_HayOpcionesPagoDelegate = null;
            m_HayDccPinPadDelegate = null;
            m_DivisaSeleccionadaDelegate = null;
            m_HayFirmaDelegate = null;
        }
    }
}
