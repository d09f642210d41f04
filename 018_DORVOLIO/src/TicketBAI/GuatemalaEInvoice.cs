/*
 * Describes the data exchanged with an e-invoicing service: a key request and its reply, a
 * customer tax-number check, a ticket header with line details, and the issuance reply.
 * GuatemalaEInvoice bundles the key, header and details into one object. TestDates builds a
 * one-line sample and computes the header total from its lines.
 */
using Instances;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net.Http;

namespace DORVOLIO.TicketBAI
{
    public class GuatemalaEInvoice
    {
        public GuatemalaEInvoiceKeyRespone Key { get; set; }
        public Encabezadonit encabezadonit { get; set; }
        public List<Detallecuerpo> detallecuerpo { get; set; }

        /// <summary>
        /// Wraps the given header with a single test line and overwrites MontoTicket on the
        /// caller's own object, so info must not be null.
        /// </summary>
        public static GuatemalaEInvoice TestDates(Encabezadonit info,int count=10)
        {
            var detall = new List<Detallecuerpo>
            {
                new()
                {
                     Codigo_ProductoNombre="Name test1",
                     DescuentoUnitario=0,
                     Cantidad=1,
                     PrecioVentaUnitario=1,
                },

             };
            // The total is the sum of price × (1 − discount/100) × quantity. Decimal arithmetic
            // keeps fractional discounts: price 10, discount 15 and quantity 2 give 17, and the
            // single sample line gives 1.
            info.MontoTicket = detall.Sum(a => a.PrecioVentaUnitario * (1 - a.DescuentoUnitario / 100) * a.Cantidad);
            var list = new GuatemalaEInvoice
            {
                encabezadonit=info,
                detallecuerpo=detall
            };
            return list;
        }
        #region 类

        public class GuatemalaEInvoiceKey
        {
            public string solicitud { get; set; } = "generarkey";

            /// <summary>
            /// The argument replaces the initializer's default, so the request carries whatever
            /// string the caller passes, null included.
            /// </summary>
            public GuatemalaEInvoiceKey(string solicitud)
            {
                this.solicitud = solicitud;
            }
        }
        public class GuatemalaEInvoiceKeyRespone
        {
            public int ErrorCodigo { get; set; }

            public string ErrorDescripcion { get; set; }
            public string key { get; set; }
            /// <summary>
            /// Defaults to 59 seconds after the object is created. A tiempovida present in the
            /// deserialized reply overrides it.
            /// </summary>
            public DateTime tiempovida { get; set; } = DateTime.Now.AddSeconds(59);

        }

        public class GuatemalaEInvoiceConfirmClient
        {
            /// <summary>
            /// Excluded from the JSON body, so it travels with the object only in memory.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public int CustomerID { get; set; }
            public string nit_consulta { get; set; } = "12345678";
            public string nombre { get; set; } = "Empresa Ejemplo";
            public string adendum { get; set; } = "0000000-00";
        }
        public class GuatemalaEInvoiceConfirmClientRespone
        {
            public int ErrorCodigo { get; set; }

            public string ErrorDescripcion { get; set; }
            public string No_NIT { get; set; }
            public string Nombre { get; set; }
        }

        public class Encabezadonit
        {
            public string CustomerID { get; set; }
            /// <summary>
            /// Kept out of the serialized header, unlike the string CustomerID above, which is
            /// sent.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public int CustomerIDpos { get; set; }
            public string No_Ticket { get; set; }
            public int Sucursal_id { get; set; }
            public string No_NIT { get; set; } = "00";

            public string Nombre { get; set; }
            public string Email { get; set; }
            public string Direccion { get; set; }
            public decimal MontoTicket { get; set; }
            public Guid? Guid { get; set; }

            public string adendum { get; set; }
        }


        public class Detallecuerpo
        {
            public string Codigo_ProductoNombre { get; set; }
            public decimal PrecioVentaUnitario { get; set; }
            public decimal DescuentoUnitario { get; set; }
            public int Cantidad { get; set; } = 1;
        }

        public class GuatemalaEInvoiceRespone
        {
            public int ErrorCodigo { get; set; }
            public string ErrorDescripcion { get; set; }
            public string Var_UUID_Date { get; set; }
            public string Var_UUID { get; set; }
            public string Var_SerieFEL { get; set; }
            public string Var_NumeroFEL { get; set; }
        }
        #endregion

    }
}
