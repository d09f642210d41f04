namespace DLLTPVPCLATENTELib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The terminal's event interface: one callback per notification, none with arguments.
    /// </summary>
    [ComImport, Guid("b15c75f4-c16b-4494-a447-5e8476a66364"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _ITpvpImplantadoEvents
    {
        void EsperandoTarjeta();
        void CargandoClaves();
        void FinTransaccion();
        void TarjetaLeida();
        void Error();
        void HayDcc();
        void HayOpcionesPago();
        void HayDccPinPad();
        void DivisaSeleccionada();
        void HayFirma();
    }

    /// <summary>
    /// The add_/remove_ pairs by which a handler is joined to one notification of the terminal.
    /// </summary>
    [ComVisible(false)]
    public interface _ITpvpImplantadoEvents_Event
    {
        void add_EsperandoTarjeta(_ITpvpImplantadoEvents_EsperandoTarjetaEventHandler Delegate);
        void remove_EsperandoTarjeta(_ITpvpImplantadoEvents_EsperandoTarjetaEventHandler Delegate);
        void add_CargandoClaves(_ITpvpImplantadoEvents_CargandoClavesEventHandler Delegate);
        void remove_CargandoClaves(_ITpvpImplantadoEvents_CargandoClavesEventHandler Delegate);
        void add_FinTransaccion(_ITpvpImplantadoEvents_FinTransaccionEventHandler Delegate);
        void remove_FinTransaccion(_ITpvpImplantadoEvents_FinTransaccionEventHandler Delegate);
        void add_TarjetaLeida(_ITpvpImplantadoEvents_TarjetaLeidaEventHandler Delegate);
        void remove_TarjetaLeida(_ITpvpImplantadoEvents_TarjetaLeidaEventHandler Delegate);
        void add_Error(_ITpvpImplantadoEvents_ErrorEventHandler Delegate);
        void remove_Error(_ITpvpImplantadoEvents_ErrorEventHandler Delegate);
        void add_HayDcc(_ITpvpImplantadoEvents_HayDccEventHandler Delegate);
        void remove_HayDcc(_ITpvpImplantadoEvents_HayDccEventHandler Delegate);
        void add_HayOpcionesPago(_ITpvpImplantadoEvents_HayOpcionesPagoEventHandler Delegate);
        void remove_HayOpcionesPago(_ITpvpImplantadoEvents_HayOpcionesPagoEventHandler Delegate);
        void add_HayDccPinPad(_ITpvpImplantadoEvents_HayDccPinPadEventHandler Delegate);
        void remove_HayDccPinPad(_ITpvpImplantadoEvents_HayDccPinPadEventHandler Delegate);
        void add_DivisaSeleccionada(_ITpvpImplantadoEvents_DivisaSeleccionadaEventHandler Delegate);
        void remove_DivisaSeleccionada(_ITpvpImplantadoEvents_DivisaSeleccionadaEventHandler Delegate);
        void add_HayFirma(_ITpvpImplantadoEvents_HayFirmaEventHandler Delegate);
        void remove_HayFirma(_ITpvpImplantadoEvents_HayFirmaEventHandler Delegate);
    }

    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_CargandoClavesEventHandler();

    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_ErrorEventHandler();

    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_DivisaSeleccionadaEventHandler();
}
