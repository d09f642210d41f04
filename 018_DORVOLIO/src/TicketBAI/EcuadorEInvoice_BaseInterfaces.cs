/*
 * Describes the payload parts shared by the request bodies: issuer, buyer or supplier, payments,
 * extra notes, withholdings, debit-note changes, referenced documents and shipping-guide sections.
 * Several classes keep a JsonIgnore input (an enum, an id, a date or a flag) beside a string
 * property. That property returns a value set explicitly, if there is one, and otherwise derives
 * the API text from the input, so an object built in code and one read from JSON serialize the
 * same field. The Rootobject classes are flat request bodies whose codigoDoc is a plain string
 * with nothing derived.
 */
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using Newtonsoft.Json.Linq;
using System;
using System.Collections.Generic;

/// <summary>
/// Electronic receipt API v2.0
/// https://www.ecuador.com/documentacion-de-la-api
/// https://developers.ecuador.com/api
/// </summary>
namespace DORVOLIO.TicketBAI
{
    public partial class EcuadorEInvoice
    {

        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-factura-autorizada
        /// </summary>
        public class Emisor
        {
            /// <summary>
            /// 对于客户端不支持的电子发票Fer编号，设置为“否”或不指定
            /// 对于客户端内部序列号管理是否正确，请选择“是” 
            /// SI:当电子发票序列号已由客户管理时, NO:当电子发票序列号由此API管理时
            /// "manejo_interno_secuencia": "SI (SI/NO)",
            /// </summary>
            private string manejo_interno_secuencia;
            /// <summary>
            /// A value set explicitly wins. Otherwise the text is "SI" when UseFacturaSerial is
            /// true and "NO" when it is false, which is the case for a new Emisor.
            /// </summary>
            public string Manejo_interno_secuencia { get => manejo_interno_secuencia ?? (UseFacturaSerial ? "SI": "NO") ; set => manejo_interno_secuencia = value; }

            [JsonIgnore]
            public bool UseFacturaSerial { get; set; }

            [JsonIgnore]
            public int FacturaID { get; set; }

            /// <summary>
            /// https://developers.ecuador.com/documentation.html#sri-factura-autorizada
            /// </summary>
            [System.ComponentModel.DisplayName("发票号码")]
            public string Secuencial { get => secuencial ?? (FacturaID.ToString("D9")); set => secuencial = value; }
            /// <summary>
            /// Backs Secuencial, which falls back to FacturaID padded to nine digits: 2 gives
            /// "000000002", and an unset FacturaID gives "000000000".
            /// </summary>
            private string secuencial;

            [JsonIgnore]
            public DateTime OrderDate { get; set; }
            [System.ComponentModel.DisplayName("日期")]
            public string Fecha_emision { get => fecha_emision ?? (OrderDate.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture)); set => fecha_emision = value; }
            private string fecha_emision;
        }

        /// <summary>
        /// comprador
        /// 拥有或取得收据项目所有权或责任的个人或组织
        /// </summary>
        public class Cliente
        {

            /// <summary>
            /// The JsonIgnore members here are kept for use in code and are never written to the
            /// request.
            /// </summary>
            [JsonIgnore]
            public int CustomerID { get; set; }
            [JsonIgnore]
            public int? FacturaID { get; set; }
            /// <summary>
            /// 退单
            /// </summary>
            [JsonIgnore]
            [System.ComponentModel.DisplayName("退单")]
            public int? ReturnID { get; set; } = 0;
            /// <summary>
            /// 交易时间
            /// </summary>
            [JsonIgnore]
            public DateTime OrderDate { get; set; }

            /// <summary>
            /// 付款金额
            /// </summary>
            [JsonIgnore]
            public decimal SubTotal { get; set; }
            [JsonIgnore]
            public int? TaxType { get; set; }

            [JsonIgnore]
            public 客户类型 类型 { get; set; } = 客户类型.税号;
            /// <summary>
            /// Falls back to the 类型 value padded to two digits, so the default 税号 gives "04".
            /// </summary>
            [System.ComponentModel.DisplayName("客户类型")]
            public string Tipo_identificacion { get => tipo_identificacion ?? ((int)类型).ToString("D2"); set => tipo_identificacion = value; }
            private string tipo_identificacion;

            [System.ComponentModel.DisplayName("税号")]
            public string Identificacion { get => _identificacion ?? (类型 == 客户类型.最终消费者 ? "9999999999999" : _identificacion); set => _identificacion = value; }
            private string _identificacion;

            [System.ComponentModel.DisplayName("名称")]
            public string Razon_social { get => _razon_social ?? (类型 == 客户类型.最终消费者 ? "CONSUMIDOR FINAL" : _razon_social); set => _razon_social = value; }
            private string _razon_social;

            /// <summary>
            /// Address, phone and email start as "N/A", so those fields are filled even when the
            /// caller sets nothing. celular has no default and stays null.
            /// </summary>
            [System.ComponentModel.DisplayName("地址")]
            public string direccion { get; set; } = "N/A";

            [System.ComponentModel.DisplayName("电话")]
            public string telefono { get; set; } = "N/A";
            [System.ComponentModel.DisplayName("手机")]
            public string celular { get; set; }
            [System.ComponentModel.DisplayName("电子邮件")]
            public string correo { get; set; } = "N/A";
        }

        /// <summary>
        /// Adds no members. It reuses every Cliente field under the "proveedor" key of the
        /// supplier-based bodies.
        /// </summary>
        public class Proveedor : Cliente { }

        public class Pago
        {
            /// <summary>
            /// Lets deserialization and object initializers build an empty payment. The type then
            /// defaults to Otros_con_Utilizacion_del_Sistema_Financiero.
            /// </summary>
            public Pago()
            {
            }
            /// <summary>
            /// Stores the total text as given, including null.
            /// </summary>
            public Pago(可用的付款类型 tipo, string total = null)
            {
                this.付款类型 = tipo;
                this.total = total;
            }
            public Pago(可用的付款类型 tipo, decimal total )
            {
                this.付款类型 = tipo;
                // Formats with two decimals and a "." decimal point in any culture. For example,
                // 29.026m gives "29.03" and 5m gives "5.00".
                this.total = total.ToString("F2", System.Globalization.CultureInfo.InvariantCulture);
            }

            [JsonIgnore]
            [System.ComponentModel.DisplayName("付款类型")]
            public 可用的付款类型 付款类型 { get; set; } = 可用的付款类型.Otros_con_Utilizacion_del_Sistema_Financiero;

            /// <summary>
            /// https://developers.ecuador.com/catalogo-formas-de-pago  <br/>
            /// 官方, 付款单位类型
            /// </summary>
            [System.ComponentModel.DisplayName("付款类型")]
            public string Tipo { get => tipo ?? ((int)付款类型).ToString("D2"); set => tipo = value; }
            private string tipo;
            public string total { get; set; }

        }

        /// <summary>
        /// 其它信息
        /// </summary>
        public class Informacion_Add
        {
            public Informacion_Add()
            {
            }

            /// <summary>
            /// Pairs a label with its text. Detalles_Adicionales reuses this shape.
            /// </summary>
            public Informacion_Add(string nombre, string detalle)
            {
                this.nombre = nombre;
                this.detalle = detalle;
            }

            public string nombre { get; set; }
            public string detalle { get; set; }
        }

        #region 预扣税
        public enum 预扣税代码
        {
            RENTA = 1,
            IVA = 2,
            ISD = 6,
        }

        /// <summary>
        /// Numeric fields of one withholding line. Rootobject4 lists these directly, and Retencione
        /// adds the supporting-document reference.
        /// </summary>
        public class RetencioneBase
        {
            public float base_imponible { get; set; }
            public int codigoimpuesto { get; set; }
            public int codigo_retencion { get; set; }
            public int porcentaje_retencion { get; set; }
            public float valor_retenido { get; set; }
        }

        public class Rootobject3
        {
            public string api_key { get; set; }
            public string codigoDoc { get; set; }
            public Emisor emisor { get; set; }
            public Proveedor proveedor { get; set; }
            public List<Retencione> retenciones { get; set; }
            public List<Informacion_Add> informacion_adicional { get; set; }
        }

        public class Retencione : RetencioneBase
        {
            public string codigo_documento_sustento { get; set; }
            public string numero_documento_sustento { get; set; }
            public string fecha_documento_sustento { get; set; }
        }

        public class Rootobject4
        {
            public string api_key { get; set; }
            public string codigoDoc { get; set; }
            public Emisor emisor { get; set; }
            public Proveedor proveedor { get; set; }
            public Sustento sustento { get; set; }
            public List<RetencioneBase> retenciones { get; set; }
            public List<Informacion_Add> informacion_adicional { get; set; }
        }

        /// <summary>
        /// Inherits the code, number and date of the supporting document, with the same date
        /// fallback, and adds accounting fields and line items.
        /// </summary>
        public class Sustento : Documento_ModificadoBase
        {
            public string codigo_sustento_tributario { get; set; }
            public string fecha_registro_contable { get; set; }
            public List<Item4> items { get; set; }
        }

        public class Item4
        {
            public string codigo_principal { get; set; }
            public object codigoauxiliar { get; set; }
            public string descripcion { get; set; }
            public int tipoproducto { get; set; }
            public int tipo_iva { get; set; }
            public float precio_unitario { get; set; }
            public int cantidad { get; set; }
            public int descuento { get; set; }
            public int tipo_ice { get; set; }
            public float valor_ice { get; set; }
            public int tarifa_ice { get; set; }
        }
        #endregion

        #region SUSTENTO
        /// <summary>
        /// The code defaults to "01" and the number has no default. The date text is derived from
        /// OrderDate unless it is set directly.
        /// </summary>
        public class Documento_ModificadoBase
        {
            /// <summary>
            /// 修改后的凭证类型代码
            /// 原始发票
            /// </summary>
            public string Codigo_documento_sustento { get; set; } = "01";

            /// <summary>
            /// 修改后的凭证编号
            /// 原始发票号
            /// </summary>
            public string Numero_documento_sustento { get; set; }
            /// <summary>
            /// 修改后的收据日期
            /// 原始发票日期
            /// </summary>
            [JsonIgnore]
            public DateTime OrderDate { get; set; } = DateTime.Now;

            private string fecha_documento_sustento;
            [System.ComponentModel.DisplayName("日期")]
            public string Fecha_documento_sustento { get => fecha_documento_sustento ?? (OrderDate.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture)); set => fecha_documento_sustento = value; }
        }

        public class Documento_Modi : Documento_ModificadoBase
        {
            /// <summary>
            /// Defaults to a reason text and to "SI" for annulment, so a credit note that sets only
            /// the number and date still sends both fields.
            /// </summary>
            public string Motivo { get; set; } = "ANULACION DE FACTURAS / QUITAMOS UN PRODUCTO";
            public string Anula_comprobante { get; set; } = "SI";
        }
        #endregion

        #region 借方票据
        /// <summary>
        /// https://developers.ecuador.com/catalogo-tarifa-iva-ice
        /// </summary>
        public enum 借记单修改类型
        {
            /// <summary>
            /// The numbering differs from 增值税税率代码: here _12 is 1, while there it is 2.
            /// </summary>
            _12 = 1,
            _14 = 2,
            _0 = 3,
            无增值税对象 = 4,
            免征增值税 = 5,
        }

        public class Rootobject6
        {
            public string api_key { get; set; }
            public string codigoDoc { get; set; }
            public Emisor emisor { get; set; }
            public Cliente comprador { get; set; }
            /// <summary>
            /// Each entry is one Modificacione. The referenced document comes from the base class
            /// without Motivo or Anula_comprobante.
            /// </summary>
            public List<Modificacione> modificaciones { get; set; }
            public Documento_ModificadoBase documento_modificado { get; set; }
            public List<Pago> pagos { get; set; }
            public List<Informacion_Add> informacion_adicional { get; set; }
        }

        public class Modificacione
        {
            public string razon_modificacion { get; set; }
            public float valor_modificacion { get; set; }
            public int tipo_modificacion { get; set; }
            public int valor_ice { get; set; }
            public int codigo_ice { get; set; }
        }

        #endregion

        #region 指南
        public class Rootobject7
        {
            public string api_key { get; set; }
            public string codigoDoc { get; set; }
            public Emisor emisor { get; set; }
            public Transportista transportista { get; set; }
            public Destinatario destinatario { get; set; }
            public Traslado traslado { get; set; }
            public Documento_Sustento documento_sustento { get; set; }
            public List<Item7> items { get; set; }
            public List<Informacion_Add> informacion_adicional { get; set; }
        }

        public class Transportista
        {
            public string tipo_identificacion { get; set; }
            public string identificacion { get; set; }
            public string razon_social { get; set; }
            public string direccion { get; set; }
            public string telefono { get; set; }
            public object celular { get; set; }
            public string correo { get; set; }
            public string placa { get; set; }
        }

        public class Destinatario
        {
            public string tipo_identificacion { get; set; }
            public string identificacion { get; set; }
            public string razon_social { get; set; }
            public string direccion { get; set; }
            public string telefono { get; set; }
            public object celular { get; set; }
            public string correo { get; set; }
        }

        public class Traslado
        {
            public string fecha_inicio_transporte { get; set; }
            public string fecha_fin_transporte { get; set; }
            public string punto_partida { get; set; }
            public string direccion_destino { get; set; }
            public string ruta { get; set; }
            public string motivo_traslado { get; set; }
            public string codigo_establecimiento_destino { get; set; }
        }

        /// <summary>
        /// Inherits the code, number and date of the referenced document and adds the issue date,
        /// authorization and customs fields as plain strings.
        /// </summary>
        public class Documento_Sustento : Documento_ModificadoBase
        {
            public string fecha_emision_documento_sustento { get; set; }
            public string autorizacion_documento_sustento { get; set; }
            public string documento_aduanero { get; set; }
        }

        public class Item7
        {
            public int cantidad { get; set; }
            public string codigo_principal { get; set; }
            public object codigoauxiliar { get; set; }
            public string descripcion { get; set; }
            public List<Detalles_Adicionales> detalles_adicionales { get; set; }
        }

        /// <summary>
        /// Adds nothing. It gives the per-item extra details the same name and detail pair as
        /// Informacion_Add.
        /// </summary>
        public class Detalles_Adicionales : Informacion_Add { }
        #endregion
    }
}
