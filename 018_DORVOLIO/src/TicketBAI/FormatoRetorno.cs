/*
 * Models the request to look up an existing invoice and the reply to it. FacturaExist holds the
 * issuer and the invoice key. FormatoRetorno extends it with recipient, line, VAT and retorno_xml
 * fields, reusing FacturasAlta.Destinatario. FormatoRetornoRespone carries the issuer's name and
 * nif, a short invoice summary, and an error code and description.
 */
using System.Collections.Generic;
using Newtonsoft.Json;

namespace DORVOLIO.TicketBAI
{
    public class FormatoRetorno : FacturaExist
    {
        public FacturasAlta.Destinatario destinatario { get; set; }
        public List<Detalle> detalles { get; set; }
        public Iva[] ivas { get; set; }
        public int? retorno_xml { get; set; }

        public class Factura
        {
            public string descripcion { get; set; }
            public string tipo => FacturaTipo.GetEnumName();
            [JsonIgnore]
            public FacturasAlta.FacturaTipo FacturaTipo { get; set; } = FacturasAlta.FacturaTipo.简易发票;
            public string serie { get; set; }
            public int numero { get; set; }
            public string fecha { get; set; }
            public string hora { get; set; }
            /// <summary>
            /// A new instance reports estado "Grabada" unless it is set otherwise.
            /// </summary>
            public string estado { get; set; } = "Grabada";
            public decimal? total { get; set; }
            public string retencion { get; set; }
            public decimal? total_final { get; set; }
            public string tbai { get; set; }
            public string qr { get; set; }
        }
        public class Iva
        {
            /// <summary>
            /// Unlike the Iva in FacturasRespone, these fields are ints and _base has no
            /// JsonProperty, so it serializes under the name _base.
            /// </summary>
            public int _base { get; set; }
            public int tipo_iva { get; set; }
            public int cuota_iva { get; set; }
        }
        public class Detalle
        {
            public string nombre { get; set; }
            public decimal cantidad { get; set; } = 1;
            public decimal precio_unidad { get; set; }
            public decimal? descuento { get; set; }
            public decimal? descuento_porcentual { get; set; }
            public int? no_sujeta { get; set; }
            public string causa_no_sujeta { get; set; }
            public int? exenta { get; set; }
            public string causa_exenta { get; set; }
            public string tipo_operacion_extranjero { get; set; }
            /// <summary>
            /// This iva is an int, defaulting to 21, whereas FacturasAlta.Detalle uses a decimal.
            /// </summary>
            public int iva { get; set; } = 21;
            public int? re { get; set; }
        }
    }

    public class FacturaExist
    {
        public FacturasAlta.Titular titular { get; set; }
        public FacturasAlta.FacturaInfo factura { get; set; }
    }

    public class FormatoRetornoRespone
    {
        public Titular titular { get; set; }
        public FacturaRetorno factura { get; set; }
        public int ErrorCodigo { get; set; }
        public string ErrorDescripcion { get; set; }

        public class Titular
        {
            public string nombre { get; set; }

            public string nif { get; set; }
        }

        public class FacturaRetorno
        {
            public string serie { get; set; }
            public int numero { get; set; }
            public string fecha { get; set; }
            public string hora { get; set; }
            /// <summary>
            /// total is a string here, unlike the decimal totals in FacturasRespone.
            /// </summary>
            public string total { get; set; }
            public string estado { get; set; }
        }
    }
}
