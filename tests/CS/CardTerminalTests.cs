using System.Windows.Forms;
using DLLTPVPCLATENTE;
using DLLTPVPCLATENTELib;
using Xunit;

public class CardTerminalTests
{
    [Fact]
    public void ACardSaleReachesTheHandlersJoinedThroughTheEventProvider()
    {
        var terminal = new TpvpImplantado();
        var events = new _ITpvpImplantadoEvents_EventProvider(terminal);
        var seen = new System.Collections.Generic.List<string>();
        events.add_EsperandoTarjeta(() => seen.Add("esperando"));
        events.add_TarjetaLeida(() => seen.Add("leida"));
        events.add_Error(() => seen.Add("error"));
        events.add_FinTransaccion(() => seen.Add("fin"));

        terminal.Venta(25.90M);
        Assert.Equal(new[] { "esperando", "leida", "fin" }, seen);

        seen.Clear();
        terminal.Venta(25.90M, aprobada: false);
        Assert.Equal(new[] { "esperando", "leida", "error", "fin" }, seen);

        // Once disposed, the provider's sinks are unadvised and the terminal reaches nobody.
        events.Dispose();
        seen.Clear();
        terminal.Venta(1M);
        Assert.Empty(seen);
    }
}
