namespace DLLTPVPCLATENTELib
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// _ITpvpImplantadoEvents_EsperandoTarjetaEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_EsperandoTarjetaEventHandler();

    /// <summary>
    /// _ITpvpImplantadoEvents_FinTransaccionEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_FinTransaccionEventHandler();

    /// <summary>
    /// _ITpvpImplantadoEvents_HayDccEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_HayDccEventHandler();

    /// <summary>
    /// _ITpvpImplantadoEvents_HayDccPinPadEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_HayDccPinPadEventHandler();

    /// <summary>
    /// _ITpvpImplantadoEvents_HayFirmaEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_HayFirmaEventHandler();

    /// <summary>
    /// _ITpvpImplantadoEvents_HayOpcionesPagoEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_HayOpcionesPagoEventHandler();

    /// <summary>
    /// _ITpvpImplantadoEvents_TarjetaLeidaEventHandler delegate
    /// </summary>
    [ComVisible(false)]
    public delegate void _ITpvpImplantadoEvents_TarjetaLeidaEventHandler();
}
