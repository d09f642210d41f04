/*
 * Models the JSON body for registering an invoice: the issuer, the recipient, the invoice header,
 * the line items, and lists of corrected or replaced invoices. Enum-typed properties are marked
 * JsonIgnore. Each one is exposed instead through a read-only string property that calls
 * GetEnumName, so the serialized body carries a string in its place. Nested enums supply the
 * allowed codes for exemption and non-subject causes, correction codes and kinds, foreign document
 * types, and description templates.
 */
using System;
using System.Collections.Generic;
using Newtonsoft.Json;

namespace DORVOLIO.TicketBAI
{
    public class FacturasAlta
    {
        public Titular titular { get; set; }
        public Destinatario destinatario { get; set; }
        public Factura factura { get; set; }
        public List<Detalle> detalles { get; set; }
        public List<FacturaInfo> rectificadas { get; set; }
        public List<FacturaInfo> sustituidas { get; set; }

        public class Destinatario
        {
            /// <summary>
            /// CustomerID, TaxType, CustomerType, IsExtranjero and this class's detalles_con_iva
            /// are JsonIgnore, so they stay in the program and are never sent.
            /// </summary>
            [JsonIgnore]
            public int CustomerID { get; set; }
            [JsonIgnore]
            public int? TaxType { get; set; }
            public string nombre { get; set; }
            private string _nif;
            /// <summary>
            /// Hyphens and spaces are removed on assignment, so "B-12 345" is stored and sent as
            /// "B12345". A null value stays null.
            /// </summary>
            public string nif { get => _nif; set => _nif = value?.Replace("-", "").Replace(" ", ""); }
            public string documento_extranjero { get; set; }
            /// <summary>
            /// Null whenever enumTipoDocumentoExtranjero is unset, because of the null-conditional
            /// call.
            /// </summary>
            public string tipo_documento_extranjero => enumTipoDocumentoExtranjero?.GetEnumName();
            [JsonIgnore]
            public Tipo_documento_extranjero? enumTipoDocumentoExtranjero { get; set; } 
            [JsonIgnore]
            public int CustomerType { get; set; }
            [JsonIgnore]
            public bool IsExtranjero { get; set; }
            public string codigo_pais_extranjero { get; set; }
            public string operacion_extranjero { get; set; }
            public string domicilio { get; set; }
            public string codigo_postal { get; set; }
            public string localidad { get; set; }
            public string provincia { get; set; }
            public int? re { get; set; }
            /// <summary>
            /// Defaults to 1 but is not serialized here, whereas Factura.detalles_con_iva has the
            /// same default and is serialized.
            /// </summary>
            [JsonIgnore]
            public int? detalles_con_iva { get; set; } = 1;
        }
        public class Detalle
        {
            public string nombre { get; set; }
            /// <summary>
            /// A line with no quantity set counts as one unit.
            /// </summary>
            public decimal cantidad { get; set; } = 1;
            public decimal precio_unidad { get; set; }
            public decimal? descuento { get; set; }
            public decimal? descuento_porcentual { get; set; }
            public int? no_sujeta { get; set; }
            /// <summary>
            /// Like causa_exenta below, this is null unless its enum counterpart is set.
            /// </summary>
            public string causa_no_sujeta => Causa_no_sujeta?.GetEnumName();
            [JsonIgnore]
            public Causa_no_sujeta? Causa_no_sujeta { get; set; } 
            public int? exenta { get; set; }
            public string causa_exenta => Causa_exenta?.GetEnumName();
            [JsonIgnore]
            public Causa_exenta? Causa_exenta { get; set; }
            public string tipo_operacion_extranjero { get; set; }
            /// <summary>
            /// A line with no rate set is sent with iva 21.
            /// </summary>
            public decimal iva { get; set; } = 21;
            public int? re { get; set; }
        }
        public class Factura
        {
            /// <summary>
            /// Defaults to the first FacturaTipo member, the value 0, so a new Factura has that
            /// type unless it is changed.
            /// </summary>
            [JsonIgnore]
            public FacturaTipo FacturaTipo { get; set; } = FacturaTipo.简易发票;
            public string descripcion { get; set; }
            /// <summary>
            /// Never null, because FacturaTipo is non-nullable. tipo_rectificativa and
            /// codigo_rectificativa, by contrast, are null until their enums are set.
            /// </summary>
            public string tipo => FacturaTipo.GetEnumName();
            public string tipo_rectificativa => RectificativaTipo?.GetEnumName();
            [JsonIgnore]
            public RectificativaTipo? RectificativaTipo { get; set; } 
            public string codigo_rectificativa => CodigoRectificativa?.GetEnumName();
            [JsonIgnore]
            public CodigoRectificativa? CodigoRectificativa { get; set; } 
            public decimal? descuento_global { get; set; }
            public decimal? descuento_global_porcentual { get; set; }
            public decimal? retencion { get; set; }
            public string fecha_operacion { get; set; }
            public int? retorno_xml { get; set; }
            public int? detalles_con_iva { get; set; } = 1;
        }
        /// <summary>
        /// Identifies an earlier invoice by series, number and date. It is used in rectificadas and
        /// sustituidas, and as the invoice key in DeleteFactura and FacturaExist.
        /// </summary>
        public class FacturaInfo
        {
            public string serie {  get; set; }
            public string numero {  get; set; }
            public string fecha {  get; set; }
        }
        /// <summary>
        /// Issuer identification, reused by the delete, lookup and verification request classes.
        /// </summary>
        public class Titular
        { 
            public string nif { get; set; }
            public string codigo { get; set; }
        }
        /// <summary>
        /// A nif and name pair. It is sent inside VerificationNIF and returned as
        /// VerificationNIFRespone.comprobado.
        /// </summary>
        public class Comprobar
        { 
            public string nif { get; set; }
            public string nombre { get; set; }
        }
        /// <summary>
        /// These members, like Causa_no_sujeta and CodigoRectificativa, have no Description
        /// attribute, so each code exists only in the member name.
        /// </summary>
        public enum Causa_exenta
        {
            E1,
            E2,
            E3,
            E4,
            E5,
            E6
        }
        public enum Causa_no_sujeta
        {
            OT,
            RL
        }
        public enum CodigoRectificativa
        {
            R1,
            R2,
            R3,
            R4,
            R5
        }
        /// <summary>
        /// The descriptions hold the Spanish type names. Declaration order gives the values 0 to 4.
        /// </summary>
        public enum FacturaTipo
        {
            [System.ComponentModel.Description("Simplificada")]
            简易发票,
            [System.ComponentModel.Description("Completa")]
            完整发票,
            [System.ComponentModel.Description("Simplificada Rectificativa")]
            更正简化发票,
            [System.ComponentModel.Description("Completa Rectificativa")]
            更正完整发票,
            [System.ComponentModel.Description("Sustitutiva")]
            简易发票转完整发票
        }
        public enum RectificativaTipo
        {
            [System.ComponentModel.Description("I")]
            差异更正I,
            [System.ComponentModel.Description("S")]
            替换更正S
        }
        /// <summary>
        /// Numbering starts at 2 and the following members count up implicitly, so Pasaporte is 3
        /// and OtroDocumento is 6, matching their two-digit descriptions.
        /// </summary>
        public enum Tipo_documento_extranjero
        {
            [System.ComponentModel.Description("02")]
            NIF_IVA_Union_Europea = 2,
            [System.ComponentModel.Description("03")]
            Pasaporte,
            [System.ComponentModel.Description("04")]
            DocumentoOficialExpedidoResidencia,
            [System.ComponentModel.Description("05")]
            CertificadoResidencia,
            [System.ComponentModel.Description("06")]
            OtroDocumento
        }
        /// <summary>
        /// Each description is a format string whose {0}, {1} and {2} slots the caller must fill.
        /// The first and third members have identical text.
        /// </summary>
        public enum 编辑发票原因
        {
            [System.ComponentModel.Description("Esta factura corresponde a la factura simplificada {0} fecha {1}, nuevo facturas completas {2}")]
            小票转发票,
            [System.ComponentModel.Description("Esta factura corresponde a la pedido {0} fecha {1}, nuevo facturas simplificadas {2}")]
            小票转简易发票,
            [System.ComponentModel.Description("Esta factura corresponde a la factura simplificada {0} fecha {1}, nuevo facturas completas {2}")]
            小票转完整发票,
            [System.ComponentModel.Description("Esta factura corresponde a la facturas simplificadas serial {0} fecha {1}, facturas completas serial {2}")]
            简易发票转正规完整发票,
            /// <summary>
            /// The last three members have no Description attribute.
            /// </summary>
            单序列发票转双序列发票,
            单序列发票转双序列简易发票,
            单序列发票转双序列完整发票,
        }
    }
}
