/*
 * Models the JSON request for generating an electronic tax document (DTE) for El Salvador. A root
 * object holds identification, issuer, receiver or excluded subject, line items, summary, payments
 * and appendix data, all as nested types. Most values are plain properties checked by
 * DataAnnotations attributes, which act only when a caller runs validation; null passes every
 * check except Required. Several code fields are read-only getters derived from [JsonIgnore] enum
 * properties, so callers set the enum and the JSON carries its code string. Some setters normalize
 * or cascade (identifiers lose separators, names look up codes, amounts rewrite their text), so
 * assignment order matters.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Linq;
using System.Text.Json.Serialization;

namespace DORVOLIO.Salvador
{
    /// <summary>
    /// 发票生成请求JSON模型
    /// </summary>
    public class AltaFacturaRequest
    {
        /// <summary>
        /// Validator.TryValidateObject on the root does not descend into nested objects, so each
        /// section's attributes take effect only when that section object is validated itself.
        /// </summary>
        public IdentificacionFactura? identificacion { get; set; } /// 文档详细信息
        public Emisor? emisor { get; set; } /// 发行人信息
        public Receptor? receptor { get; set; }/// 场景化客户端详情
        public SujetoExcluido? sujetoExcluido { get; set; } /// 无效的体详细信息
        public string? otrosDocumentos { get; set; }/// 补充信息
        public string? ventaTercero { get; set; }/// 第三人交易详情
        public List<Cuerpodocumento>? cuerpoDocumento { get; set; }/// 文档正文
        public Resumen? resumen { get; set; }///  文档摘要
        public Extension? extension { get; set; }/// 有关企业的附加信息
        public List<Apendice>? apendice { get; set; }/// 关于最终消费者或可能的最终持有人的附录信息
        /// <summary>
        /// The explicit null initializer matches the default that every other reference property
        /// here already has.
        /// </summary>
        public List<Documentorelacionado>? documentoRelacionado { get; set; } = null; /// 相关文件

        /// <summary>
        /// ErrorCode and Error carry no attributes and are serialized with the document like any
        /// other public property; no member of these types assigns them.
        /// </summary>
        public int ErrorCode { get; set; }
        public string? Error { get; set; }
        #region 信息详情
        /// <summary>
        /// 文档详细信息
        /// </summary>
        public class IdentificacionFactura
        {
            /// <summary>
            /// Evaluated from DTEType on every read. The four members compared here (the D03, D04,
            /// D05 and D06 entries) give 3, and every other type gives 1; for example, the default
            /// D01_FC_Factura yields version 1.
            /// </summary>
            public int version => DTEType == enumSalvadorDTEType.D03_CCF_Comprobante_de_credito_fiscal || DTEType == enumSalvadorDTEType.先不做_D04_NR_Nota_de_remision || DTEType == enumSalvadorDTEType.D05_NC_Nota_de_credito || DTEType == enumSalvadorDTEType.先不做_要测试通过_D06_ND_Nota_de_debito ? 3 : 1; /// 版本 D03 要传3
            /// <summary>
            /// The length check runs against the derived string, so a ToCodeString result that is
            /// not exactly two characters fails validation.
            /// </summary>
            [StringLength(2, MinimumLength = 2)] /// ambiente：D03 在03_生产才有调试、02_模拟可用
            public string ambiente => AmbienteType.ToCodeString(); /// ambiente：D03 在03_生产才有调试、02_模拟可用

            /// <summary>
            /// Computed from DTEType on each read; because DTEType is [JsonIgnore], this code
            /// string is the only place the document type appears in the JSON.
            /// </summary>
            public string tipoDte => DTEType.ToCodeString(); /// 文档类型
            /// <summary>
            /// Validation accepts the DTE- prefix followed by a two-digit type code. With an
            /// 8-character segment and a 15-digit sequence it totals 31 characters.
            /// </summary>
            [StringLength(31, MinimumLength = 31, ErrorMessage = "numeroControl 必须为31位")]
            [RegularExpression(@"^DTE-[0-9]{2}-[A-Z0-9]{8}-[0-9]{15}$", ErrorMessage = "numeroControl 格式不正确")]
            public string numeroControl { get; set; }  /// 控制号码 D03 用DTE-03-9M000284-000000000320888格式

            /// <summary>
            /// Guid.ToString() gives 32 lowercase hex digits in 8-4-4-4-12 groups, 36 characters;
            /// uppercasing is what lets it match the A-F pattern. Each new instance gets its own
            /// value unless a caller assigns one.
            /// </summary>
            [StringLength(36, MinimumLength = 36, ErrorMessage = "codigoGeneracion 必须为36位")]
            [RegularExpression(@"^[A-F0-9]{8}-[A-F0-9]{4}-[A-F0-9]{4}-[A-F0-9]{4}-[A-F0-9]{12}$", ErrorMessage = "codigoGeneracion 格式不正确")]
            public string codigoGeneracion { get; set; } = Guid.NewGuid().ToString().ToUpperInvariant(); /// 生成代码（大写GUID）
            /// <summary>
            /// Nullable, and Range treats null as valid, so a document outside contingency can omit
            /// it; motivoContin below is likewise optional for the same reason.
            /// </summary>
            [Range(1, 5, ErrorMessage = "tipoContingencia 范围1~5")]
            public enumSalvadorTipoContingencia? tipoContingencia { get; set; } /// 场景类型

            [StringLength(150, MinimumLength = 5, ErrorMessage = "motivoContin 长度5~150")]
            public string? motivoContin { get; set; }

            /// <summary>
            /// Both operation fields default to Previo and Normal, so a freshly built
            /// identification already carries a model and operation type without caller input.
            /// </summary>
            [Range(1, 2, ErrorMessage = "tipoModelo 只能为1或2")]
            public enumTipoModelo tipoModelo { get; set; } = enumTipoModelo.Previo;/// 操作模型
            [Required]
            [Range(1, 2, ErrorMessage = "tipoOperacion 只能为1或2")]
            public enumTipoOperacion tipoOperacion { get; set; } = enumTipoOperacion.Normal;/// 操作类型

            /// <summary>
            /// Here a nullable string, written as null unless set; Emisor declares a member with
            /// the same name as a non-nullable int.
            /// </summary>
            public string? tipoItemExpor { get; set; } /// 出口品类型
            public string? recintoFiscal { get; set; } /// 保税区
            public string? regimen { get; set; } /// 物品系统
            /// <summary>
            /// DataType only annotates and performs no format check. The default is formatted from
            /// SalvadorUltis.SalvadorTime when the object is constructed, not when it is
            /// serialized, so a request built ahead of time keeps its creation date.
            /// </summary>
            [DataType(DataType.Date)]
            public string fecEmi { get; set; } = SalvadorUltis.SalvadorTime.ToString("yyyy-MM-dd"); /// 发射日期
            /// <summary>
            /// Accepts 24-hour times: 14:05:09 passes, 24:00:00 and 9:05:00 fail. The HH format
            /// used for the default always produces a matching value.
            /// </summary>
            [RegularExpression(@"^(0[0-9]|1[0-9]|2[0-3]):[0-5][0-9]:[0-5][0-9]$", ErrorMessage = "horEmi 格式应为 HH:mm:ss")]
            public string horEmi { get; set; } = SalvadorUltis.SalvadorTime.ToString("HH:mm:ss"); /// 在衣服上发射-与当前本地时区的时钟同步时间
            /// <summary>
            /// Only the exact text USD passes the pattern, and the default already satisfies both
            /// this and the three-character length rule.
            /// </summary>
            [StringLength(3, MinimumLength = 3)]
            [RegularExpression("^USD$", ErrorMessage = "tipoMoneda 只能为 'USD'")]
            public string tipoMoneda { get; set; } = "USD"; /// 发行货币-美国-薩爾瓦多导致最大值為美金

            /// <summary>
            /// Excluded from JSON; its value reaches the output only through the derived ambiente
            /// string. Defaults to Pruebas.
            /// </summary>
            [JsonIgnore]
            public enumAmbiente AmbienteType { get; set; } = enumAmbiente.Pruebas;/// ambiente：D03 在03_生产才有调试、02_模拟可用
            /// <summary>
            /// Excluded from JSON but drives both tipoDte and version, so changing it after
            /// construction changes both on their next read.
            /// </summary>
            [JsonIgnore]
            public enumSalvadorDTEType DTEType { get; set; } = enumSalvadorDTEType.D01_FC_Factura;
        }

        /// <summary>
        ///  发行人信息
        /// </summary>
        public class Emisor
        {
            /// <summary>
            /// Every issuer member marked Required fails validation when null, and for strings also
            /// when empty or whitespace, since empty strings are not allowed by default.
            /// </summary>
            [Required]
            [StringLength(250, MinimumLength = 1, ErrorMessage = "nombre 长度1~250")]
            public string nombre { get; set; } /// 商家名
            /// <summary>
            /// The default of four zeros already meets the exact four-character length.
            /// </summary>
            [Required]
            [StringLength(4, MinimumLength = 4, ErrorMessage = "codEstableMH 长度4")]
            public string codEstableMH { get; set; } = "0000";/// 商户支付系统的代码（C.M.或I.T. PAY系统处理的销售注册代码）。- 为目录12添加了“伪票”。
            /// <summary>
            /// Holds the already normalized value; the getter returns it unchanged.
            /// </summary>
            private string? _nit;
            [Required]
            [RegularExpression(@"^([0-9]{14}|[0-9]{9})$", ErrorMessage = "nit 格式应为9或14位数字")]
            [StringLength(14, MinimumLength = 9, ErrorMessage = "nit 长度9~14")]
            public string? nit
            {
                get => _nit;
                // Normalizing before storage means validation sees digits only: 1234-567890-123-4
                // becomes 12345678901234, fourteen digits, which the regex accepts. A null input
                // stays null and then fails Required.
                set => _nit = value?.Replace("-", "").Replace(" ", ""); // 去除连字符和空格
            }
            private string? _nrc;
            /// <summary>
            /// After normalization the regex admits 1 to 8 digits while StringLength requires at
            /// least 2, so together only 2 to 8 digits pass; for example 1234-5 is stored as 12345
            /// and passes.
            /// </summary>
            [Required]
            [RegularExpression(@"^[0-9]{1,8}$", ErrorMessage = "nrc 格式应为1~8位数字")]
            [StringLength(8, MinimumLength = 2, ErrorMessage = "nrc 长度2~8")] /// NRC编号。 
            public string? nrc
            {
                get => _nrc;
                set => _nrc = value?.Replace("-", "").Replace(" ", ""); // 去除连字符和空格
            }
            /// <summary>
            /// The regex (2 to 6 digits) and StringLength (5 to 6) combine to accept only five- or
            /// six-digit codes; unlike nit and nrc, no separators are stripped here.
            /// </summary>
            [Required]
            [RegularExpression(@"^[0-9]{2,6}$", ErrorMessage = "codActividad 格式应为2~6位数字")]
            [StringLength(6, MinimumLength = 5, ErrorMessage = "codActividad 长度5~6")]
            public string codActividad { get; set; } /// 经济活动代码。5或6位数字 
            [Required]
            [StringLength(150, MinimumLength = 5, ErrorMessage = "descActividad 长度5~150")]
            public string descActividad { get; set; } /// 经济活动的说明 
            [Required]
            [StringLength(150, MinimumLength = 5, ErrorMessage = "nombreComercial 长度5~150")]
            public string nombreComercial { get; set; } /// 商号
            /// <summary>
            /// Only the five listed two-digit values pass; 03, or a single digit like 1, fail.
            /// </summary>
            [Required]
            [RegularExpression(@"^(01|02|04|07|20)$", ErrorMessage = "tipoEstablecimiento 只能为01,02,04,07,20")]
            public string tipoEstablecimiento { get; set; } /// 商户类型
            /// <summary>
            /// Required only checks that an address object is present; the Direccion fields need
            /// their own validation pass.
            /// </summary>
            [Required]
            public Direccion? direccion { get; set; } /// 代表的地址
            /// <summary>
            /// Stripping happens before length is counted, so 2222-3333 is stored as 22223333 and
            /// just meets the eight-character minimum.
            /// </summary>
            private string? _telefono;
            [Required]
            [StringLength(30, MinimumLength = 8, ErrorMessage = "telefono 长度8~30")]
            public string? telefono
            {
                get => _telefono;
                set => _telefono = value?.Replace("-", "").Replace(" ", ""); // 去除连字符和空格
            }
            [Required]
            [StringLength(100, MinimumLength = 3, ErrorMessage = "correo 长度3~100")]
            [EmailAddress(ErrorMessage = "correo 格式不正确")]
            public string correo { get; set; } /// 电子邮件（E-MAIL）

#pragma warning disable CA1720 // 标识符包含类型名称
            public int tipoItemExpor { get; set; } /// 出口品类型
#pragma warning restore CA1720 // 标识符包含类型名称
            public string? recintoFiscal { get; set; } /// 保税区
            public string? regimen { get; set; } /// 物品系统
            public string? nomEstablecimiento { get; set; } /// 商户支付系统名（C.M.或I.T. PAY系统处理的销售记录名称）。 的 
            /// <summary>
            /// Defaults to four zeros like codEstableMH, so both four-character codes validate
            /// without caller input.
            /// </summary>
            [Required]
            [StringLength(4, MinimumLength = 4, ErrorMessage = "codEstable 长度4")]
            public string codEstable { get; set; } = "0000"; /// 通过商户支付系统登记的商家代码（销售记录代码）以编辑机号接入与税务局记录相匹配的 C.M.或I.T. PAY 系统处理的销售记录代码。- 为目录12添加了“伪票”。
            [Required]
            [StringLength(4, MinimumLength = 4, ErrorMessage = "codPuntoVentaMH 长度4")]
            public string codPuntoVentaMH { get; set; } = "0000"; /// 卖点的代。通过自动柜员机和 I.T. PAY 系统实现与税务局记录的对应关系
            /// <summary>
            /// Not Required, but the default keeps it non-null unless a caller assigns null, which
            /// would pass the length check.
            /// </summary>
            [StringLength(15, MinimumLength = 1, ErrorMessage = "codPuntoVenta 长度1~15")]
            public string codPuntoVenta { get; set; } = "0000"; /// 卖点代码。在 19 个字符中追加，允许确定数据来源
        }

        /// <summary>
        /// 代表性的地址
        /// </summary>
        public class Direccion
        {
            /// <summary>
            /// 省
            /// </summary>
            [Required(ErrorMessage = "departamento 必填")]
            [JsonPropertyName("departamento")]
            [JsonConverter(typeof(DepartamentoEnumConverter))]
            public enumSalvadorDepartamento? Department { get; set; } // 省
            /// <summary>
            /// 市
            /// </summary>
            [Required(ErrorMessage = "municipio 必填")]
            [StringLength(2, MinimumLength = 2, ErrorMessage = "municipio 长度2")]
            [RegularExpression(@"^\d{2}$", ErrorMessage = "municipio 必须为2位数字")]
            public string? municipio { get; set; }// 市
            /// <summary>
            /// Keeps the name exactly as assigned; the lookup in the setter never rewrites it.
            /// </summary>
            private string? _municipioNombre;

            /// <summary>
            /// 支撑属性，自动同步municipio
            /// </summary>
            [NotMapped]
            [JsonIgnore]
            public string? MunicipioNombre
            {
                get => _municipioNombre;
                set
                {
                    // The name is stored first, so it is kept even when no municipality code is
                    // found.
                    _municipioNombre = value;
                    // 有市名和省时自动查找编号
                    if (Department.HasValue && !string.IsNullOrWhiteSpace(value))
                    {
                        // Lookup happens only in this setter and only when Department already has
                        // a value, so Department must be assigned first; setting Department
                        // afterwards does not recompute municipio. Because the property is
                        // [JsonIgnore], deserializing JSON never triggers the lookup.
                        var allMunicipios = SalvadorUltis.GetSalvadorDepartments();
                        // A department absent from the map, or mapped to null, leaves municipio
                        // unchanged.
                        if (allMunicipios.TryGetValue(Department.Value, out var municipios) && municipios != null)
                        {
                            // Each entry is inspected by reflection: it matches when its Name or
                            // Description property, converted to text, equals the given name under
                            // ordinal case-insensitive comparison. Entries lacking those
                            // properties yield null and do not match; the first match wins.
                            var found = municipios.FirstOrDefault(m =>
                                string.Equals((string?)m.GetType().GetProperty("Name")?.GetValue(m)?.ToString(), value, StringComparison.OrdinalIgnoreCase) ||
                                string.Equals((string?)m.GetType().GetProperty("Description")?.GetValue(m)?.ToString(), value, StringComparison.OrdinalIgnoreCase));
                            // No match leaves any earlier municipio value in place.
                            if (found != null)
                            {
                                // The entry's Value is converted to text and left-padded to two
                                // characters, so 5 becomes 05 and 12 stays 12, fitting the
                                // two-digit pattern on municipio; an entry without a Value
                                // property sets municipio to null.
                                var valueStr = (string?)found.GetType().GetProperty("Value")?.GetValue(found)?.ToString();
                                municipio = valueStr?.PadLeft(2, '0');
                            }
                        }
                    }
                }
            }
            /// <summary>
            ///  额外描述(指定任意正在使用的指示方式(如：路线、大道、公园、小区街区、湖泊、河流、村镇或其它指示方式，非正式描述详细位置))
            /// </summary>
            [Required(ErrorMessage = "complemento 必填")]
            [StringLength(150, MinimumLength = 5, ErrorMessage = "complemento 长度5~150")]
            public string? complemento { get; set; }

            /// <summary>
            /// 重载ToString方法用于输出详细地址
            /// </summary>
            /// <returns></returns>
            public override string ToString()
            {
                // Returns null when complemento is null; otherwise joins complemento, the
                // municipality name and the Department enum name with spaces, leaving blank spots
                // for null parts.
                return complemento == null ? null : $"{complemento} {MunicipioNombre} {Department}";
            }
        }
        /// <summary>
        /// 自定义的DistritoRequired属性
        /// </summary>
        public class DistritoRequiredAttribute : ValidationAttribute
        {
            /// <summary>
            /// Any value that is not a string is treated as null by the cast, so it fails like a
            /// null, empty or whitespace-only string; every other string passes.
            /// </summary>
            protected override ValidationResult IsValid(object value, ValidationContext validationContext)
            {
                var str = value as string;
                if (string.IsNullOrWhiteSpace(str))
                {
                    return new ValidationResult("补充地址（complemento）不能为空，且必须包含区/区划信息。");
                }
                return ValidationResult.Success;
            }
        }
        /// <summary>
        /// 文档接收者信息
        /// </summary>
        public class Receptor
        {
            /// <summary>
            /// 文档编码（02=DUI，36=NIT）
            /// </summary>
            [Required(ErrorMessage = "tipoDocumento 必填")]
            [JsonIgnore]
            public enumSalvadorTipoDocumentoReceptor? DocumentoType { get; set; } = enumSalvadorTipoDocumentoReceptor.NIT;
            /// <summary>
            /// Derived from DocumentoType on each read, which defaults to NIT; the two-character
            /// check applies to the resulting code.
            /// </summary>
            [StringLength(2, MinimumLength = 2)]
            public string tipoDocumento => DocumentoType.ToCodeString();

            /// <summary>
            /// 文档编号
            /// </summary>
            [StringLength(20, MinimumLength = 3, ErrorMessage = "numDocumento 长度3~20")]
            public string? numDocumento { get; set; }

            /// <summary>
            /// 接收人的姓名或商号
            /// </summary>
            [Required(ErrorMessage = "nombre 必填")]
            [StringLength(250, MinimumLength = 1, ErrorMessage = "nombre 长度1~250")]
            public string nombre { get; set; } = "CLIENTES VARIOS";

            /// <summary>
            /// 接收者的NRC编号
            /// </summary>
            private string? _nrc;
            /// <summary>
            /// Optional for the receiver, since null passes both checks; when given, normalization
            /// and the combined rules allow 2 to 8 digits, as for the issuer.
            /// </summary>
            [StringLength(8, MinimumLength = 2, ErrorMessage = "nrc 长度2~8")]
            [RegularExpression(@"^[0-9]{1,8}$", ErrorMessage = "nrc 格式应为1~8位数字")]
            public string? nrc
            {
                get => _nrc;
                set => _nrc = value?.Replace("-", "").Replace(" ", "");
            }

            /// <summary>
            /// 受让人的经济活动项目说明
            /// </summary>
            [StringLength(6, MinimumLength = 5, ErrorMessage = "codActividad 长度5~6")]
            [RegularExpression(@"^[0-9]{2,6}$", ErrorMessage = "codActividad 格式应为2~6位数字")]
            public string? codActividad { get; set; }

            /// <summary>
            /// 经济活动项目说明受让者
            /// </summary>
            [StringLength(150, MinimumLength = 5, ErrorMessage = "descActividad 长度5~150")]
            public string? descActividad { get; set; }

            /// <summary>
            /// 接收人的地址
            /// </summary>
            public Direccion? direccion { get; set; }

            /// <summary>
            /// 接收人的电话
            /// </summary>
            private string? _telefono;
            [StringLength(30, MinimumLength = 8, ErrorMessage = "telefono 长度8~30")]
            public string? telefono
            {
                get => _telefono;
                set => _telefono = value?.Replace("-", "").Replace(" ", "");
            }

            /// <summary>
            /// 受让人的电子邮件
            /// </summary>
            [StringLength(100, MinimumLength = 3, ErrorMessage = "correo 长度3~100")]
            [EmailAddress(ErrorMessage = "correo 格式不正确")]
            public string? correo { get; set; }

            /// <summary>
            /// 接收者
            /// </summary>
            [Range(1, 2, ErrorMessage = "tipoPersona 只能为1或2")]
            public int? tipoPersona { get; set; } = 1;

            /// <summary>
            /// 受让人的商号
            /// </summary>
            [StringLength(150, MinimumLength = 5, ErrorMessage = "nombreComercial 长度5~150")]
            public string? nombreComercial { get; set; }

            /// <summary>
            /// 受让人的参考系地位
            /// </summary>
            [StringLength(150, MinimumLength = 5, ErrorMessage = "bienTitulo 长度5~150")]
            public string? bienTitulo { get; set; }

            /// <summary>
            /// 税号 (tipodocumento 为36(NIT)时填写/9到14位数字)
            /// </summary>
            private string? _nit;
            /// <summary>
            /// Same normalization as the issuer's nit, but optional: null passes, otherwise only 9
            /// or 14 digits remain valid.
            /// </summary>
            [StringLength(14, MinimumLength = 9, ErrorMessage = "nit 长度9~14")]
            [RegularExpression(@"^([0-9]{14}|[0-9]{9})$", ErrorMessage = "nit 格式应为9或14位数字")]
            public string? nit
            {
                get => _nit;
                set => _nit = value?.Replace("-", "").Replace(" ", "");
            }

            /// <summary>
            /// 接收国
            /// </summary>
            [StringLength(4, MinimumLength = 2, ErrorMessage = "codPais 长度2~4")]
            public string? codPais { get; set; }

            /// <summary>
            /// 接受国名 (参照目录19
            /// </summary>
            private string? _nombrePais;
            /// <summary>
            /// The 100-character limit applies to the name as given, not to the derived code.
            /// </summary>
            [StringLength(100, ErrorMessage = "nombrePais 最长100字符")]
            public string? nombrePais
            {
                get => _nombrePais;
                set
                {
                    // The name is stored before the lookup, so it is kept whether or not a code is
                    // found.
                    _nombrePais = value;
                    // Null or blank names skip the lookup and leave codPais as it was.
                    if (!string.IsNullOrWhiteSpace(_nombrePais))
                    {
                        var dict = SalvadorUltis.GetPaisCodeDictionary();
                        // A hit copies the mapped code into codPais. This overwrites any codPais
                        // set earlier, while a codPais assigned after nombrePais wins, so the
                        // order of assignment, or of properties in incoming JSON, decides the
                        // result.
                        if (dict.TryGetValue(_nombrePais, out var code))
                        {
                            codPais = code;
                        }
                        else
                        {
                            // An unknown name clears any previously set codPais rather than
                            // keeping it.
                            codPais = null;
                        }
                    }
                }
            }

            /// <summary>
            /// 额外描述(指定任意正在使用的指示方式(如：路线、大道、公园、小区街区、湖泊、河流、村镇或其它指示方式，非正式描述详细位置))
            /// </summary>
            [StringLength(150, MinimumLength = 5, ErrorMessage = "complemento 长度5~150")]
            public string? complemento { get; set; }
        }

        /// <summary>
        /// Informacion del cuerpo del documento
        /// </summary>
        public class Cuerpodocumento
        {
            /// <summary>
            /// Money amounts on a line use backing fields that start at zero; their accessors pass
            /// values through unchanged, so they behave like auto-properties.
            /// </summary>
            private decimal _precioUni = 0;
            /// <summary>
            /// Backs montoDescu, which Descu divides by cantidad: a discount of 3.00 over a
            /// quantity of 2 gives 1.50. A cantidad of 0 makes reading Descu throw
            /// DivideByZeroException, and a serializer reads it because Descu has no [JsonIgnore].
            /// </summary>
            private decimal _montoDescu = 0;
            private decimal _ventaNoSuj = 0;
            private decimal _ventaExenta = 0;
            private decimal _ventaGravada = 0;
            private decimal _compra = 0;
            private decimal _psv = 0;
            private decimal _noGravado = 0;
            private decimal _ivaItem = 0;

            /// <summary>
            /// 项目从1
            /// </summary>
            [Range(1, 2000, ErrorMessage = "numItem 必须在 1 到 2000 之间")]
            [Required]
            public int numItem { get; set; }
            /// <summary>
            /// 文档编号
            /// </summary>
            [StringLength(36, MinimumLength = 1)]
            public string? numeroDocumento { get; set; }

            /// <summary>
            /// 项目类型
            /// </summary>
            [Range(1, 4)]
            [Required]
            public int tipoItem { get; set; } = 1;

            /// <summary>
            /// 销售物品或服务的数量
            /// </summary>
            [Range(0.00000001, 100000000000)]
            [Required]
            public decimal cantidad { get; set; }

            /// <summary>
            /// 物品供应商代码/法定代码
            /// </summary>
            [StringLength(25, MinimumLength = 1)]
            public string? codigo { get; set; }

            /// <summary>
            /// 法定代码
            /// </summary>
            [StringLength(2, MinimumLength = 2)]
            public string? codTributo { get; set; }

            /// <summary>
            /// 计量单位
            /// </summary>
            [Range(1, 99)]
            [Required]
            public int uniMedida { get; set; } = 59;

            /// <summary>
            /// 项目描述
            /// </summary>
            [StringLength(1000)]
            [Required]
            public string descripcion { get; set; } = "ST";

            /// <summary>
            /// 数据074的销售发票或服务不同项目的单价
            /// </summary>
            [Range(0, 100000000000)]
            [Required]
            public decimal precioUni { get => _precioUni; set => _precioUni = value; }

            /// <summary>
            /// 项目类折扣总额
            /// </summary>
            [Range(0, 100000000000)]
            [Required]
            public decimal montoDescu { get => _montoDescu; set => _montoDescu = value; }
            /// <summary>
            /// 实际销售单价（折扣价）
            /// </summary>
            public decimal Descu => montoDescu / cantidad;

            /// <summary>
            /// 非课税销售
            /// </summary>
            [Range(0, 100000000000)]
            [Required]
            public decimal ventaNoSuj { get => _ventaNoSuj; set => _ventaNoSuj = value; }

            /// <summary>
            /// 免税销售
            /// </summary>
            [Range(0, 100000000000)]
            [Required]
            public decimal ventaExenta { get => _ventaExenta; set => _ventaExenta = value; }

            /// <summary>
            /// 应税销售
            /// </summary>
            [Range(0, 100000000000)]
            public decimal ventaGravada { get => _ventaGravada; set => _ventaGravada = value; }

            /// <summary>
            /// 采购
            /// </summary>
            public decimal compra { get => _compra; set => _compra = value; }

            /// <summary>
            /// 排除自动支付的要求。 03法定代码的专用系列。对于转换后的项目，必须加入附加条款（参见分类法019和信息）。
            /// </summary>
            public List<string>? tributos { get; set; }

            /// <summary>
            /// 建议售价
            /// </summary>
            [Range(0, 100000000000)]
            [Required]
            public decimal psv { get => _psv; set => _psv = value; }

            /// <summary>
            /// Unlike the other line amounts, this range admits negative values down to
            /// -100000000000.
            /// </summary>
            [Range(-100000000000, 100000000000)]
            [Required]
            public decimal noGravado { get => _noGravado; set => _noGravado = value; }
            /// <summary>
            /// 项目增值税
            /// </summary>
            [Range(0, 100000000000)]
            [Required]
            public decimal ivaItem { get => _ivaItem; set => _ivaItem = value; }
            /// <summary>
            /// 输入文档类型
            /// </summary>
            [RegularExpression("^(14|03|01)$", ErrorMessage = "tipoDte 只能为 '14', '03', '01'")]
            public string? tipoDte { get; set; }

            /// <summary>
            /// 文档输入类型
            /// </summary>
            [Range(1, 2, ErrorMessage = "tipoDoc 只能为 1 或 2")]
            public int? tipoDoc { get; set; }

            /// <summary>
            /// 输入文档信息
            /// </summary>
            public string? numDocumento { get; set; }

            /// <summary>
            /// 进口日期
            /// </summary>
            [DataType(DataType.Date)]
            public string? fechaEmision { get; set; }

            /// <summary>
            /// 作为销售（增值额，减去挤入法的进销）进行纳税的物品或供应的含增值税金额
            /// </summary>
            [Range(1, 99999999999.99, ErrorMessage = "montoSujetoGrav 必须大于等于 1 且小于 100000000000")]
            [RegularExpression(@"^\d+(\.\d{1,2})?$", ErrorMessage = "montoSujetoGrav 必须为 0.01 的倍数")]
            public decimal? montoSujetoGrav { get; set; }

            /// <summary>
            ///代码列表029的代码销项税的应扣缴方的扣缴代码
            /// </summary>
            [RegularExpression(@"^(22|C4|C9)$", ErrorMessage = "codigoRetencionMH 只能为 '22', 'C4', 'C9'")]
            public string? codigoRetencionMH { get; set; }

            /// <summary>
            /// 对销项税和 GAD 消费税履行扣留义务的供应商扣留的销项税/消费税金额
            /// </summary>
            [Range(0.01, 99999999999.99, ErrorMessage = "ivaRetenido 必须大于等于 0.01 且小于 100000000000")]
            [RegularExpression(@"^\d+(\.\d{1,2})?$", ErrorMessage = "ivaRetenido 必须为 0.01 的倍数")]
            public decimal? ivaRetenido { get; set; }
            /// <summary>
            /// 资源id
            /// </summary>
            public string? codGeneracion { get; set; }
        }

        /// <summary>
        /// 摘要总账
        /// </summary>
        public class Resumen
        {
            /// <summary>
            /// Backs subTotal, whose setter also rewrites totalLetras with NumeroALetras of the new
            /// amount. Assigning totalLetras after subTotal keeps the manual text, and assigning it
            /// before loses it; System.Text.Json sets properties in the order they appear in the
            /// input.
            /// </summary>
            private decimal _subTotal = 0;
            /// <summary>
            /// Backs totalIVAretenido, whose setter rewrites totalIVAretenidoLetras: a zero amount
            /// yields an empty string rather than words, and any other amount yields its
            /// NumeroALetras text.
            /// </summary>
            private decimal _totalIVAretenido = 0;
            /// <summary>
            /// The remaining summary backing fields start at zero and pass values through
            /// unchanged.
            /// </summary>
            private decimal _totalExenta = 0;
            private decimal _totalGravada = 0;
            private decimal _descuNoSuj = 0;
            private decimal _descuExenta = 0;
            private decimal _descuGravada = 0;
            private decimal _ivaRete1 = 0;
            private decimal _reteRenta = 0;
            private decimal _totalNoGravado = 0;
            private decimal _totalIva = 0;
            private decimal _saldoFavor = 0;
            private decimal _totalCompra = 0;
            private decimal _descu = 0;

            /// <summary>
            /// 验收的条件：1 - 价值的；2-替代方案；3 - 其他
            /// </summary>
            public int condicionOperacion { get; set; } = 1;

            /// <summary>
            /// 排除净销售
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalNoSuj { get; set; }

            /// <summary>
            /// 免费交易总额
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalExenta { get => _totalExenta; set => _totalExenta = value; }

            /// <summary>
            ///在增值税条件下的销售总额
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalGravada { get => _totalGravada; set => _totalGravada = value; }

            /// <summary>
            /// 销售总额
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal subTotalVentas { get; set; }

            /// <summary>
            /// 未经核实的销售(NSI) 发现车辆 
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal descuNoSuj { get => _descuNoSuj; set => _descuNoSuj = value; }

            /// <summary>
            /// 未经核实的销售(免税) 车辆 
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal descuExenta { get => _descuExenta; set => _descuExenta = value; }

            /// <summary>
            /// 未经核实的销售（征税）亲戚 
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal descuGravada { get => _descuGravada; set => _descuGravada = value; }

            /// <summary>
            /// 成交价总额（折扣百分比）
            /// </summary>
            [Range(0, 100)]
            public decimal porcentajeDescuento { get; set; }
            /// <summary>
            /// 成交价总额（折扣）
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalDescu { get; set; }

            /// <summary>
            ///  allcode只是01-IVA,资产已被破坏
            /// </summary>
            public List<Tributo>? tributos { get; set; }

            /// <summary>
            /// 销售总额
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal subTotal { get => _subTotal; set { _subTotal = value; totalLetras = _subTotal.NumeroALetras(); } }

            /// <summary>
            /// 永久性项目全部扣缴的增值税销售金额，保留公式代码14
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal ivaRete1 { get => _ivaRete1; set => _ivaRete1 = value; }

            /// <summary>
            /// VI. 货币的保留企业所得税应从支付企业所得税的交易总金额中扣缴
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal reteRenta { get => _reteRenta; set => _reteRenta = value; }

            /// <summary>
            ///业务总数
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal montoTotalOperacion { get; set; }

            /// <summary>
            /// 不动产必须作为接受者的一部分进行扣缴
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalNoGravado { get => _totalNoGravado; set => _totalNoGravado = value; }

            /// <summary>
            /// 从发票上支付的金额
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalPagar { get; set; }

            /// <summary>
            ///总金额记录成文字
            /// </summary>
            [StringLength(200, ErrorMessage = "totalLetras 最长200字符")]
            public string? totalLetras { get; set; }

            /// <summary>
            /// 如果是条目对齐的销项税总额
            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal totalIva { get => _totalIva; set => _totalIva = value; }

            /// <summary>
            ///可使用的 IVA 主题余额（仅限方向、区域和协议）

            /// </summary>
            [Range(0, 99999999999.99)]
            public decimal saldoFavor { get => _saldoFavor; set => _saldoFavor = value; }

            /// <summary>
            /// 支付数据
            /// </summary>
            public List<Pago>? pagos { get; set; }

            /// <summary>
            /// 018 IVA 在应计基础上感知的总额
            /// </summary>
            public decimal ivaPerci1 { get; set; }

            /// <summary>
            /// VI. 货币 交易总额已被自动扣缴潜在增值税款项目  
            /// </summary>
            public decimal totalSujetoRetencion { get; set; }

            /// <summary>
            /// VI. 货币 020 按最终消费者付款方式保留的增值税总额
            /// </summary>
            public decimal totalIVAretenido { get => _totalIVAretenido; set { _totalIVAretenido = value; totalIVAretenidoLetras = _totalIVAretenido == 0 ? "" : _totalIVAretenido.NumeroALetras(); } }

            /// <summary>
            ///020件按最终消费付款方式保留的增值税金额
            /// </summary>
            [StringLength(200, ErrorMessage = "totalIVAretenidoLetras 最长200字符")]
            public string? totalIVAretenidoLetras { get; set; }

            /// <summary>
            /// OPTION 折扣金额，如果适用--
            /// </summary>
            public decimal descuento { get; set; }

            /// <summary>
            /// 票证保险额 - 选项
            /// </summary>
            public decimal seguro { get; set; }

            /// <summary>
            /// 货物运输或交付票据的费用 - 可选 - 包括 IVA 金额
            /// </summary>
            public decimal flete { get; set; }

            /// <summary>
            /// 条件交易的代码（INCOTERMS） - 可选
            /// </summary>
            [StringLength(20, ErrorMessage = "codIncoterms 最长20字符")]
            public string? codIncoterms { get; set; }

            /// <summary>
            ///交易条件名称 (INCOTERMS) - 可选
            /// </summary>
            [StringLength(100, ErrorMessage = "descIncoterms 最长100字符")]
            public string? descIncoterms { get; set; }

            /// <summary>
            /// 章节描述
            /// </summary>
            [StringLength(500, ErrorMessage = "observaciones 最长500字符")]
            public string? observaciones { get; set; }
            /// <summary>
            /// totalCompra and descu carry no range checks, unlike most summary amounts, so
            /// negative values pass validation.
            /// </summary>
            public decimal totalCompra { get => _totalCompra; set => _totalCompra = value; }
            public decimal descu { get => _descu; set => _descu = value; }
            /// <summary>
            /// Held as a string with default 0.0, so it serializes as text rather than as a number.
            /// </summary>
            public string numPagoElectronico { get; set; } = "0.0";
        }
        /// <summary>
        /// A plain label and value entry with no validation; any of its three fields may be null.
        /// </summary>
        public class Apendice
        {/// <summary>
         /// 指明主要领域的数量。
         /// </summary>
            public string? campo { get; set; }
            /// <summary>
            /// 字段的描述
            /// </summary>
            public string? etiqueta { get; set; }
            /// <summary>
            /// 主场信息框
            /// </summary>
            public string? valor { get; set; }
        }
    #endregion
    /// <summary>
    /// 税费、征收类型
    /// </summary>
    public class Tributo
    {
        /// <summary>
        /// Derived on each read from SalvadorTributo through ToTributoCode, so the code always
        /// follows the enum, which defaults to IVA_13.
        /// </summary>
        public string codigo => SalvadorTributo.ToTributoCode(); /// 税金代码，按目录 015 的 01 - IVA、20 - 预扣税和 22 - GADA 编制。
        /// <summary>
        /// Also derived on each read, from the enum's GetDescription result.
        /// </summary>
        public string descripcion => SalvadorTributo.GetDescription(); /// 定义
        /// <summary>
        /// NotMapped affects Entity Framework mapping only; without [JsonIgnore] this enum is also
        /// written to JSON next to codigo and descripcion.
        /// </summary>
        [NotMapped]
        public enumSalvadorTributo SalvadorTributo { get; set; } = enumSalvadorTributo.IVA_13; /// 实际税枚举
        /// <summary>
        /// The tax amount is a free decimal with no range check.
        /// </summary>
        public decimal valor { get; set; } /// 金额
    }
    /// <summary>
    /// 付款方式
    /// </summary>
    public class Pago
    {
        /// <summary>
        /// 付款方式：01 - 硬币和纸币 02 - 支票 04 - 债券 05 - 信用卡 06 - 借记卡 08 - 数字钱包 09 - 其他数字货币 10 - 合同 11 - 礼品卡凭证 12 - 总线注册中的预算交易 13 - 电子支付 14 - 电子货币 99 [③] - 其他方式ntos 额外支付的定义
        /// </summary>
        public string codigo => salvadorFormaPago.ToCodeString();
        /// <summary>
        /// Payment amount and reference carry no validation attributes.
        /// </summary>
        public decimal montoPago { get; set; }
        public string? referencia { get; set; }
        public string? plazo { get; set; }
        /// <summary>
        /// A non-nullable int, so it is 0 and still serialized when no period applies; plazo stays
        /// null unless set.
        /// </summary>
        public int periodo { get; set; }
        /// <summary>
        /// Drives the derived codigo and defaults to BilletesYMonedas; having no [JsonIgnore], it
        /// is serialized as well.
        /// </summary>
        public enumSalvadorFormaPago salvadorFormaPago { get; set; } = enumSalvadorFormaPago.BilletesYMonedas;
    }
    #region 銷售發票黜免時候用的
    /// <summary>
    /// 供应商信息"Informacion de sujeto excluido"
    /// </summary>
    public class SujetoExcluido
    {
        /// <summary>
        /// Derived from DocumentoType on each read, as in Receptor; the two-character rule applies
        /// to the resulting code.
        /// </summary>
        [StringLength(2, MinimumLength = 2)]
        public string tipoDocumento => DocumentoType.ToCodeString(); /// 文档编码（02=DUI，36=NIT）
        /// <summary>
        /// Excluded from JSON and defaults to NIT, so Required only fails if a caller explicitly
        /// sets it to null.
        /// </summary>
        [JsonIgnore]
        [Required(ErrorMessage = "tipoDocumento 必填")]
        public enumSalvadorTipoDocumentoReceptor? DocumentoType { get; set; } = enumSalvadorTipoDocumentoReceptor.NIT;
        /// <summary>
        /// Unlike Receptor, these fields have no validation attributes, so any value including null
        /// passes.
        /// </summary>
        public string? numDocumento { get; set; } /// 文档编号
        public string? nombre { get; set; } /// 接受者姓名
        public string? codActividad { get; set; } /// 受让人经济活动代码
        public string? descActividad { get; set; } /// 经济活动项目说明受让者
        public Direccion? direccion { get; set; } /// 接收人的地址
        private string? _telefono;
        public string? telefono
        {
            get => _telefono;
            // Strips hyphens and spaces before storing, as for the other phone numbers; no length
            // check follows here.
            set => _telefono = value?.Replace("-", "").Replace(" ", ""); // 去除连字符和空格
        }
        public string? correo { get; set; } /// 受让人的电子邮件
    }
    #endregion
    }
}
