/*
 * Holds a request made of an API key and a document code, and a reply with a description and a
 * plain integer error code. The reply's error code has no derived default, so it stays 0 unless
 * set.
 */
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using static DORVOLIO.TicketBAI.FacturaExistRespone;

namespace DORVOLIO.TicketBAI
{
    public class PortugalModels
    {
        public PortugalModels()
        {
        }


        public class PortugalInvoice
        {

            public string api_key { get; set; }

            public string codigoDoc { get; set; }

        
           
        }

        public class PortugalEInvoiceRespone
        {
            public string Descripcion { get; set; }

            public int ErrorCodigo { get; set; }

        }
    }
}
