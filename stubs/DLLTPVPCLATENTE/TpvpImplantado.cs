// Stand-in for the TPV-PC card terminal COM class of the DLLTPVPCLATENTE type library (a Windows vendor DLL, not to
// be had). There is no COM: this managed class is the connection-point container that the interop event provider
// of 014 asks for, and it calls each advised sink by the name of the callback, as a COM server calls IDispatch.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices.ComTypes;

namespace DLLTPVPCLATENTE
{
    public class TpvpImplantado : IConnectionPointContainer, IConnectionPoint
    {
        private readonly Dictionary<int, object> sinks = new Dictionary<int, object>();
        private int nextCookie;

        public decimal Importe { get; private set; }
        public bool Aprobada { get; private set; }

        /// <summary>Runs a card sale the way the terminal reports it: waiting for card, card read, end of transaction.
        /// A card that is refused ends with Error before FinTransaccion.</summary>
        public void Venta(decimal importe, bool aprobada = true)
        {
            Importe = importe;
            Aprobada = aprobada && importe > 0;
            Raise("EsperandoTarjeta");
            Raise("TarjetaLeida");
            if (!Aprobada) Raise("Error");
            Raise("FinTransaccion");
        }

        public void Raise(string callback)
        {
            foreach (var sink in new List<object>(sinks.Values))
                sink.GetType().GetMethod(callback)?.Invoke(sink, null);
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) => throw new NotSupportedException();

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) => ppCP = this;

        public void GetConnectionInterface(out Guid pIID) => pIID = Guid.Empty;

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) => ppCPC = this;

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++nextCookie;
            sinks[pdwCookie] = pUnkSink;
        }

        public void Unadvise(int dwCookie) => sinks.Remove(dwCookie);

        public void EnumConnections(out IEnumConnections ppEnum) => throw new NotSupportedException();
    }
}
