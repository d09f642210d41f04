/*
 * Describes the request and response shapes of an electronic-receipt JSON API. It holds the
 * endpoint path for each document kind, enums for the code catalogs, and response classes that
 * merge error fields into one readable message. The invoice models pair typed enum properties
 * marked JsonIgnore with int or string properties computed from them, so code sets enums while
 * serialization sends codes. The responses build on one another: EcuadorBaseRespone merges errors,
 * EcuadorBaseRespone2 adds the creation flag and access key, and EcuadorEInvoiceRespone turns
 * these into display text and an error code. EcuadorEInvoiceKey pairs an API key with an access
 * key.
 */
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using Newtonsoft.Json.Linq;
using System;
using System.Collections.Generic;
using System.Linq;

namespace DORVOLIO.TicketBAI
{
    /// <summary>
    /// Ecuador GS1电子发票(数据上传API)
    /// </summary>
    /// <see href="https://developers.ecuador.com/documentation.html#sri-factura-autorizada"/>
    public partial class EcuadorEInvoice
    {
        public enum 环境 { 测试, 生产, }
        /// <summary>
        /// The eight members are listed in the same order as the eight path properties below, but
        /// nothing in this class maps one to the other.
        /// </summary>
        public enum 发票类型 { 发票, 购买结算, 预扣税, ATS预扣税, 信用票据, 指南, 借记单, 凭证状态查询 }

        #region 发票类型 API URL路径 

        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-factura-autorizada
        /// </summary>
        public static string Ecuador发票 { get; } = "factura/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-liquidacion-de-compra-autorizada
        /// </summary>
        public static string Ecuador购买结算 { get; } = "liquidacion/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-retencion-autorizada
        /// </summary>
        public static string Ecuador预扣税 { get; } = "retencion/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-retencion-ats-autorizada
        /// </summary>
        public static string EcuadorATS预扣税 { get; } = "retencionats/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-nota-de-credito-autorizada
        /// </summary>
        public static string Ecuador信用票据 { get; } = "credito/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-guia-de-remision-autorizada
        /// </summary>
        public static string Ecuador指南 { get; } = "guia/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-nota-debito-autorizada
        /// </summary>
        public static string Ecuador借记单 { get; } = "debito/emision";
        /// <summary>
        /// https://developers.ecuador.com/documentation.html#sri-consulta-autorizada
        /// https://api.TicketBAI.com/public/2.0/api/consulta/comprobante
        /// Consulta Estatus de Comprobante ELectronico
        /// https://www.TicketBAI.com/documentacion/consulta-de-estatus-d-comprobante/?id=332
        /// </summary>
        public static string Ecuador凭证状态查询 { get; } = "consulta/comprobante";

        #endregion

        #region 响应
        /// <summary>
        /// Adds the creation flag and access key. EcuadorEInvoiceRespone.Descripcion and
        /// ErrorCodigo both branch on creado.
        /// </summary>
        public class EcuadorBaseRespone2 : EcuadorBaseRespone
        {
            public bool creado { get; set; }
            public string claveacceso { get; set; }
        }

        public class EcuadorBaseRespone
        {
            /// <summary>
            /// Builds one message: ErrorDescripcion2 first, then the text of errors, whose shape
            /// varies. An array is joined item by item, a string is appended as is, and any other
            /// token is parsed as an Errors object and its error field is appended. For example,
            /// ErrorDescripcion2 "X" with errors ["a","b"] gives "X,a,b".
            /// </summary>
            public string ErrorDescripcion
            {
                get
                {
                    var s = this.ErrorDescripcion2;
                    if (errors != null)
                    {
                        switch (errors.Type)
                        {
                            case JTokenType.Array:
                                var ss = string.Join(",", errors.ToList());
                                // The comma goes in only when s already has text. With
                                // ErrorDescripcion2 null and errors ["a","b"] the result is "a,b",
                                // because concatenating a null string adds nothing.
                                s += (string.IsNullOrEmpty(s) ? "" : ",") + ss; 
                                break;
                            case JTokenType.String:
                                s += (string.IsNullOrEmpty(s) ? "" : ",") + errors; 
                                break;
                              default: {
                                    var ss2 = JsonConvert.DeserializeObject<Errors>(errors.ToString());
                                    // If the object has no "error" field, ss2.error is null and
                                    // only the separating comma is added, so "X" becomes "X,".
                                    s += (string.IsNullOrEmpty(s) ? "" : ",") + ss2?.error;
                                    break;
                                }
                           }
                    }
                    return s;
                }
            }
            /// <summary>
            /// Plain error text that ErrorDescripcion puts ahead of anything taken from errors.
            /// </summary>
            public string ErrorDescripcion2 { get; set; }
            /// <summary>
            /// Typed as JToken so a string, an array or an object under "errors" can all be held
            /// and told apart by Type in ErrorDescripcion.
            /// </summary>
            public JToken errors { get; set; }
        }
        public class EcuadorEInvoiceRespone : EcuadorBaseRespone2
        {
            /// <summary>
            /// 创建成功 or 建立不成功
            /// </summary>
            public string Descripcion
            {
                get
                {
                    // A created result shows the id and access key on two lines. For example, id
                    // 12 with key "K" gives "号码: 12", a newline, then "KEY: K". A null id leaves
                    // nothing after the colon.
                    if (creado)
                    {
                        return $"号码: {id_comprobante}{Environment.NewLine}KEY: {claveacceso}";
                    }
                    else
                    {
                        // A failed result shows the merged text from ErrorDescripcion behind an
                        // error prefix.
                        return "错误: " + ErrorDescripcion;
                    }
                }
            }

            /// <summary>
            /// Nullable, so a response without an id leaves it null instead of 0.
            /// </summary>
            public int? id_comprobante { get; set; }
            /// <summary>
            /// 姓名
            /// </summary>
            public string NOMBRE { get; set; }
            /// <summary>
            /// 发票号码
            /// </summary>
            public string COMPROBANTE { get; set; }
            public string RUC { get; set; }
            public string Fecha { get; set; }
            public int? estado { get; set; }

            /// <summary>
            /// 4
            /// 授权
            /// </summary>
            public string estado_texto { get; set; }
            public string enlace_pdf { get; set; }
            public string enlace_xml { get; set; }

            /// <summary>
            /// Holds an explicit code. When it is null, ErrorCodigo falls back to a value derived
            /// from creado.
            /// </summary>
            private int? errorCodigo;
            /// <see cref="https://developers.ecuador.com/tabla-de-codigos-de-error"/>
            public int ErrorCodigo
            {
                get
                {
                    // An explicitly set code always wins. Otherwise the result is 0 when creado is
                    // true and 1 when it is false, so a failed response with no code still reads
                    // as nonzero.
                    return errorCodigo ?? (creado ? 0 : 1);
                }
                set
                {
                    errorCodigo = value;
                }
            }

        }

        /// <summary>
        /// Declares errors as a string array, which hides the base JToken errors. ErrorDescripcion,
        /// defined in the base class, still reads the base member and not this one.
        /// </summary>
        public class EcuadorEInvoiceRespone1 : EcuadorEInvoiceRespone
        {
            public string[] errors { get; set; }
        }

        public class EcuadorEInvoiceRespone2 : EcuadorEInvoiceRespone
        {
            /// <summary>
            /// Hides the base errors in the same way, here as a single Errors object.
            /// </summary>
            public Errors errors { get; set; }
        }


        /// <summary>
        /// Holds one message string. ErrorDescripcion parses object-shaped errors into this type.
        /// </summary>
        public class Errors
        {
            public string error { get; set; }
        } 
        #endregion

        #region 发票
        public class EcuadorInvoice
        {
            /// <summary>
            /// The document code is the enum value padded to two digits, e.g. CREDITO = 4 gives
            /// "04". This property has no setter, so a "codigoDoc" in incoming JSON is not read
            /// back, and 收据类型 defaults to FACTURA unless it is set in code, which yields
            /// "01".
            /// </summary>
            public string CodigoDoc => ((int)收据类型).ToString("D2");//发票类型

            /// <summary>
            /// The enum itself is never sent. Only its two-digit form goes out, through CodigoDoc.
            /// </summary>
            [JsonIgnore]
            public 收据类型代码 收据类型 { get; set; } = 收据类型代码.FACTURA;
            public string Api_key { get; set; }
            public Emisor Emisor { get; set; }
            public Cliente Comprador { get; set; }
            public List<EcuadorInvoiceProduct> Items { get; set; }
            public List<Pago> Pagos { get; set; }
            public List<Informacion_Add> Informacion_adicional { get; set; }
            /// <summary>
            /// Used for documents that refer to an earlier receipt. Documento_Modi fills in a
            /// default reason and annulment flag.
            /// </summary>
            public Documento_Modi Documento_modificado { get; set; }
        }

        /// <summary>
        /// One line item. The JsonIgnore enums at the end feed Tipoproducto and Tipo_iva, so code
        /// can set them by name while the JSON carries their numeric values.
        /// </summary>
        public class EcuadorInvoiceProduct
        {
            [System.ComponentModel.DisplayName("条码")]
            public string Codigo_principal { get; set; }
            [System.ComponentModel.DisplayName("条码")]
            public string Codigoauxiliar { get; set; }
            [System.ComponentModel.DisplayName("商品")]
            public string Descripcion { get; set; }

            /// <summary>
            /// Read-only and derived from 类型, so a "tipoproducto" value in incoming JSON is not
            /// read back. With the default 商品 it serializes as 1.
            /// </summary>
            [System.ComponentModel.DisplayName("商品类型")]
            public int Tipoproducto => (int)类型;

            /// <summary>
            /// A value assigned directly overrides the enum. Otherwise the enum's number is used:
            /// the default _15 gives 4, and assigning Tipo_iva = 2 sends 2 whatever 增值税税率代码 holds.
            /// </summary>
            [System.ComponentModel.DisplayName("计税类型")]
            public int Tipo_iva { get => tipo_iva ?? (int)增值税税率代码; set => tipo_iva = value; }
            private int? tipo_iva;

            [System.ComponentModel.DisplayName("不含税价")]
            public decimal Precio_unitario { get; set; }
            [System.ComponentModel.DisplayName("数量")]
            public decimal Cantidad { get; set; }
            [System.ComponentModel.DisplayName("折扣金额")]
            public decimal Descuento { get; set; }
            [System.ComponentModel.DisplayName("ICE特别消费税")]
            public int Tipo_ice { get; set; }
            [System.ComponentModel.DisplayName("ICE金额")]
            public decimal Valor_ice { get; set; }
            [System.ComponentModel.DisplayName("ICE价目表")]
            public int Tarifa_ice { get; set; }

            [JsonIgnore]
            [System.ComponentModel.DisplayName("商品类型")]
            public 商品类型 类型 { get; set; } = 商品类型.商品;
            /// <summary>
            /// The member names and their numeric values differ, for example _15 is 4 and _12 is 2.
            /// Tipo_iva sends the number, not the percentage in the name.
            /// </summary>
            [JsonIgnore]
            public 增值税税率代码 增值税税率代码 { get; set; } = 增值税税率代码._15;
            [JsonIgnore]
            public 税务类型 计税类型 { get; set; } = 税务类型.IVA;
        }

        /// <summary>
        /// Cliente.Tipo_identificacion pads these values to two digits, so 税号 (4) becomes "04" and
        /// 最终消费者 (7) becomes "07". Cliente.Identificacion and Razon_social also branch on 最终消费者.
        /// </summary>
        public enum 客户类型
        {
            [System.ComponentModel.Description("RUC 税号")]
            税号 = 4,
            [System.ComponentModel.Description("CEDULA 身份证")]
            身份证 = 5,
            [System.ComponentModel.Description("PASAPORTE 护照")]
            护照 = 6,
            [System.ComponentModel.Description("CONSUMIDOR FINAL 最终消费者")]
            最终消费者 = 7,
            [System.ComponentModel.Description("IDENTIFICACION DEL EXTERIOR 外国身份证明")]
            外国身份证明 = 8,
            [System.ComponentModel.Description("PLACA 车牌号")]
            车牌号 = 9,
        }

        /// <summary>
        /// https://developers.ecuador.com/catalogo-tipo-de-comprobantes
        /// </summary>
        public enum 收据类型代码
        {
            /// <summary>
            /// Each Description matches the value padded to two digits, which is the same text
            /// CodigoDoc produces from the number.
            /// </summary>
            [System.ComponentModel.Description("01")]
            FACTURA = 1,
            [System.ComponentModel.Description("03")]
            LIQUIDACION = 3,
            [System.ComponentModel.Description("04")]
            CREDITO = 4,
            [System.ComponentModel.Description("05")]
            DEBITO = 5,
            [System.ComponentModel.Description("06")]
            REMISION = 6,
            [System.ComponentModel.Description("07")]
            RETENCION = 7
        }

        /// <summary>
        /// https://developers.ecuador.com/catalogo-formas-de-pago
        /// </summary>
        /// <remarks>
        /// EFECTIVO = 01
        /// TransferenciaBancaria =20 (Otros con Utilizacion del Sistema Financiero)
        /// 转账=20 
        /// </remarks>
        public enum 可用的付款类型
        {
            /// <summary> 来自Ecuador 1.0.24的官方文件 PayMethod </summary>
            [System.ComponentModel.Description("01")]
            EFECTIVO_Sin_utilización_del_sistema_financiero = 1,
            /// <summary>
            /// Pago.Tipo pads these values to two digits: 16 stays "16", and EFECTIVO (1) becomes
            /// "01". Only the first member carries a Description.
            /// </summary>
            Tarjetas_de_Debito=16,
            Dinero_Electrónico=17, 
            Tarjeta_Prepago=18,
            Tarjeta_de_Credito=19,
            Otros_con_Utilizacion_del_Sistema_Financiero=20,
            Endoso_de_Títulos=21,
        }

        /// <summary>
        /// https://developers.ecuador.com/catalogo-tipo-de-productos
        /// Tipos de los productos
        /// </summary>
        public enum 商品类型
        {
            /// <summary>
            /// Sent as EcuadorInvoiceProduct.Tipoproducto through an int cast.
            /// </summary>
            商品 = 1,
            服务 = 2,
        }

        /// <summary>
        /// https://developers.ecuador.com/catalogo-iva
        /// 税码表
        /// </summary>
        public enum 增值税税率代码
        {
            /// <summary>
            /// Cast to int by EcuadorInvoiceProduct.Tipo_iva, so the value, not the name, reaches
            /// the JSON.
            /// </summary>
            _0 = 0,
            _12 = 2,
            _14 = 3,
            _15 = 4,
            NO_OBJETO_impuesto = 6,
            EXCENTO_IVA = 7,
            IVA_DIFERENCIADO = 8 ,
        }

        /// <summary>
        /// PORCENTAJE
        /// </summary>
        public enum 增值税预扣税代码 {
            _10 = 9, 
            _20 = 10,
            _30  = 1,
            _50  = 11, 
            _70   = 2,
            _100 = 3,
            _0_Retencion_en_cero  = 7, 
            _0_No_Procede_Retencion  = 8,

            _5_Retencion_de_ISD =4580
        }

        /// <summary>
        /// It is 1 byte数字 and may contain any of the following values:
        /// </summary>
        public enum 税务类型
        {
            /// <summary>
            /// Values of the product's 计税类型 property, which is JsonIgnore and is not read by any of
            /// the computed properties.
            /// </summary>
            IVA = 2,
            ICE = 3,
            IRBPNR = 5,
        }

        /// <summary>
        /// A request body with a supplier (proveedor) in place of a buyer. codigoDoc is a plain
        /// string set directly and nothing is derived.
        /// </summary>
        public class Rootobject2
        {
            public string api_key { get; set; }
            public string codigoDoc { get; set; }
            public Emisor emisor { get; set; }
            public Proveedor proveedor { get; set; }
            public List<Item2> items { get; set; }
            public List<Pago> pagos { get; set; }
            public List<Informacion_Add> informacion_adicional { get; set; }
        }

        /// <summary>
        /// Plain fields with no derived values. Prices are float and quantity and discount are int,
        /// unlike the decimal fields of EcuadorInvoiceProduct.
        /// </summary>
        public class Item2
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

        /// <summary>
        /// https://developers.ecuador.com/tabla-de-codigos-de-error
        /// </summary>
        public enum 蔚蓝的国度
        {
            [System.ComponentModel.Description("生成的")]
            Generado = 0,
            [System.ComponentModel.Description("签")]
            Firmado = 1,
            [System.ComponentModel.Description("已收到")]
            Recibido = 2,
            [System.ComponentModel.Description("授权")]
            Autorizado =3,
            [System.ComponentModel.Description("未经授权 No Autorizado")]
            NoAutorizado=4,
            [System.ComponentModel.Description("退回")]
            Devuelto=5,
            [System.ComponentModel.Description("签名错误 Error en Firmado")]
            Error_en_Firmado =6,
            [System.ComponentModel.Description("进行中 En Procesamiento")]
            EnProcesamiento=7
        }

        public class EcuadorEInvoiceKey
        {
            /// <summary>
            /// Both keys are checked once, here. The public setters can still assign null
            /// afterwards.
            /// </summary>
            public EcuadorEInvoiceKey(string api_key, string claveacceso)
            {
                this.api_key = api_key ?? throw new ArgumentNullException(nameof(api_key));
                this.claveacceso = claveacceso ?? throw new ArgumentNullException(nameof(claveacceso));
            }
            /// <summary>
            /// Agente API Key
            /// </summary>
            public string api_key { get; set; }
            /// <summary>
            /// claveacceso
            /// </summary>
            public string claveacceso { get; set; }
        }
        #endregion
    }
}
