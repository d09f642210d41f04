/*
 * Models the JSON replies from the invoicing service and a few related bodies. FacturasRespone
 * mirrors an issued invoice with its computed lines and VAT breakdown, plus an error code and
 * text. DeleteFactura pairs an issuer with the invoice to remove, and the two small response
 * classes carry only a code and a description. Converter re-decodes a string from one code page to
 * another.
 */
using System;
using System.Collections.Generic;

namespace DORVOLIO.TicketBAI
{
    public class FacturasRespone
    {
        public Titular titular { get; set; }

        public Destinatario destinatario { get; set; }

        public FacturaR factura { get; set; }

        public List<Detalle> detalles { get; set; }

        public List<Iva> ivas { get; set; }

        /// <summary>
        /// This is named ErrorCode, while the other replies use ErrorCodigo, so it binds to a
        /// differently named JSON field.
        /// </summary>
        public int ErrorCode { get; set; }

        public string Error { get; set; }

        public class Titular
        {
            public string nombre { get; set; }

            public string nif { get; set; }
        }

        public class Destinatario
        {
            public string nombre { get; set; }

            public string nif { get; set; }

            public string domicilio { get; set; }

            public string codigo_postal { get; set; }

            public string localidad { get; set; }

            public string provincia { get; set; }
        }

        public class FacturaR
        {
            public string entorno { get; set; }

            public string estado { get; set; }

            public string tipo { get; set; }

            public string serie { get; set; }

            public string numero { get; set; }

            public string fecha { get; set; }

            public string hora { get; set; }

            public decimal total { get; set; }

            public decimal retencion { get; set; }

            public decimal total_final { get; set; }

            public string descripcion { get; set; }

            public string tbai { get; set; }

            public string qr { get; set; }
        }

        public class Detalle
        {
            public string nombre { get; set; }

            public decimal importe_unitario_sin_iva { get; set; }

            public decimal importe_unitario_con_iva { get; set; }

            public decimal cantidad { get; set; }

            public decimal subtotal_sin_iva { get; set; }

            public decimal subtotal_con_iva { get; set; }

            public decimal descuento_sin_iva { get; set; }

            public decimal descuento_con_iva { get; set; }

            public decimal importe_no_sujeta { get; set; }

            public string causa_no_sujeta { get; set; }

            public decimal importe_exenta { get; set; }

            public string causa_exenta { get; set; }

            /// <summary>
            /// JsonProperty maps the JSON key "base", a C# keyword, onto _base.
            /// </summary>
            [Newtonsoft.Json.JsonProperty("base")]
            public decimal _base { get; set; }

            public decimal tipo_iva { get; set; }

            public decimal cuota_iva { get; set; }

            public decimal tipo_re { get; set; }

            public decimal cuota_re { get; set; }

            public decimal total { get; set; }
        }

        public class Iva
        {
            /// <summary>
            /// Uses the same "base" mapping as Detalle.
            /// </summary>
            [Newtonsoft.Json.JsonProperty("base")]
            public decimal _base { get; set; }

            public decimal importe_no_sujeta { get; set; }

            public decimal importe_exenta { get; set; }

            public decimal tipo_iva { get; set; }

            public decimal cuota_iva { get; set; }

            public decimal tipo_re { get; set; }

            public decimal cuota_re { get; set; }

            public decimal total { get; set; }
        }
    }

    /// <summary>
    /// A request body that names one invoice by issuer plus series, number and date, reusing the
    /// FacturasAlta types.
    /// </summary>
    public class DeleteFactura
    {
        public FacturasAlta.Titular titular { get; set; }

        public FacturasAlta.FacturaInfo factura { get; set; }
    }

    public class DeleteFacturaResponse
    {
        public int ErrorCodigo { get; set; }

        public string ErrorDescripcion { get; set; }
    }

    public class VerficaeResponse
    {
        public int ErrorCodigo { get; set; }

        public string ErrorDescripcion { get; set; }
    }

    public class Converter
    {
        /// <summary>
        /// Encodes sText with sCodepageIn, then decodes those bytes with sCodepageOut. With the
        /// defaults, UTF-8 text that was misread as Latin-1 is recovered, so "Ã±" becomes "ñ".
        /// Characters the input code page cannot represent are replaced during encoding, so that
        /// round trip loses them.
        /// </summary>
        public static string fnStringConverterCodepage(string sText, string sCodepageIn = "ISO-8859-1", string sCodepageOut = "UTF-8")
        {
            var b = string.Empty;
            try
            {
                byte[] byteArray = System.Text.Encoding.GetEncoding(sCodepageIn).GetBytes(sText);
                b = System.Text.Encoding.GetEncoding(sCodepageOut).GetString(byteArray);
            }
            catch (System.Exception)
            {
                // Any exception, such as an unknown code page name or a null sText, yields an
                // empty string instead of propagating.
                b = "";
            }
            return b;
        }
    }
}
