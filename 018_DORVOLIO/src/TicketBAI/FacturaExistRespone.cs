/*
 * Holds a lookup result for an issued invoice, with the invoice record in factura, its submission
 * record in envio, and an error code and text, and turns the records into a multi-line summary for
 * display. Descripcion reads only from the two nested records, so they must be filled, for example
 * by JSON deserialization, before it is read.
 */
using System;

namespace DORVOLIO.TicketBAI
{
    public class FacturaExistRespone
        {
        public FacturaExistInfo factura { get; set; }
        public Envio envio { get; set; }

        /// <summary>
        /// Builds one labelled line per field, each ending in Environment.NewLine, and returns an
        /// empty string when factura is null. A null envio still gives an empty remark line, since
        /// null plus NewLine is just NewLine. The cancellation label appears only when
        /// fecha_hora_anulacion has text, but the value itself is appended in every case, and a
        /// null value adds nothing. Example: tipo "F", serie "A" and numero 12 give the number line
        /// "[F] A-12".
        /// </summary>
        public string Descripcion
        {
            get
            {
                return factura != null ?
                     "日期: " + factura.fecha + " " + factura.hora + Environment.NewLine +
                             "通道: " + factura.entorno + Environment.NewLine +
                              "状态: " + factura.estado + Environment.NewLine +
                                 string.Format("号码: [{0}] {1}-{2}{3}", factura.tipo, factura.serie, factura.numero, Environment.NewLine) +
                                  "合计: " + factura.total + Environment.NewLine +
                                   "TBAI: " + factura.tbai + Environment.NewLine +
                                   "备注: " + (envio?.descripcion_envio + Environment.NewLine) +
                     "QR : " + factura.qr + Environment.NewLine +
                     (string.IsNullOrWhiteSpace(factura.fecha_hora_anulacion) ? "" :
                     "销单日期: ") + factura.fecha_hora_anulacion : "";
            }
        }

        public int ErrorCodigo { get; set; }

        public string ErrorDescripcion { get; set; }


        public class FacturaExistInfo
            {
                public string entorno { get; set; }
                public string tipo { get; set; }
                public string estado { get; set; }
                public string nif_emisor { get; set; }
                public string nombre_emisor { get; set; }
                public string id_provincia_emisor { get; set; }
                public string nombre_provincia_emisor { get; set; }
                public string serie { get; set; }
                public int numero { get; set; }
                public string fecha { get; set; }
                public string hora { get; set; }
                public string total { get; set; }
                public string retencion { get; set; }
                public string total_final { get; set; }
                public string descripcion { get; set; }
                public string tbai { get; set; }
                public string qr { get; set; }
                public string fecha_hora_anulacion { get; set; }
            }

            public class Envio
            {
                public string estado_envio { get; set; }
                public string descripcion_envio { get; set; }
                public string fecha_hora_recepcion_envio { get; set; }
                public string anulacion_estado_envio { get; set; }
                public string anulacion_descripcion_envio { get; set; }
                public string anulacion_fecha_hora_recepcion_envio { get; set; }
            }

        }
}
