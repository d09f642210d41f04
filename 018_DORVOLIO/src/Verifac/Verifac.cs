using System.Text.Encodings.Web;
using System.Text.Json;

namespace DORVOLIO.Verifac
{
    /// <summary>
    /// JSON settings of the e-invoice requests and responses written to files and logs.
    /// </summary>
    public static class Utils
    {
        public static JsonSerializerOptions Options { get; } = new JsonSerializerOptions
        {
            WriteIndented = true,
            Encoder = JavaScriptEncoder.UnsafeRelaxedJsonEscaping,
        };
    }

    /// <summary>
    /// VeriFactu invoice record sent (E_Invoice.RequestVeriFactu).
    /// </summary>
    public class AltaFacturaRequest
    {
    }

    /// <summary>
    /// VeriFactu answer (E_Invoice.ResponseVeriFactu).
    /// </summary>
    public class AltaFacturaResponse
    {
    }
}
