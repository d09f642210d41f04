/*
 * Builds electronic tax documents (DTE) for El Salvador, checks them with data-annotation
 * validation, and posts them as JSON to a gateway through one HttpClient per instance that carries
 * a bearer token. The constructor sets the base address. When no credentials are given, it loads
 * issuer and login data from JSON files in the application's data folder, creating the files with
 * built-in values if they are absent. Each request method first calls ApplyBearerToken, which
 * takes the token from memory, then from a cached token file, and only then from
 * AuthenticateAsync, which writes the new token back to that file. DemoAsync assembles a sample
 * document for each document type and hands it to ValidateAndSendInvoiceAsync, which sends only
 * when validation finds no errors and reports success only for the state PROCESADO.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Net.Http.Json;
using System.Text.Json;
using System.Threading.Tasks;
using DORVOLIO.Verifac;
using System.Xml.Serialization;
using System.ComponentModel.DataAnnotations;
using System.Text.Encodings.Web;
using System.Text.Unicode;
using System.IO;

namespace DORVOLIO.Salvador
{
    using DORVOLIO.Services;

    /// <summary>
    /// One instance keeps mutable state that all its calls share: Token, CodigoGeneracion, Emisor
    /// and the HttpClient's default headers and base address.
    /// </summary>
    public class SalvadorService
    {
        /// <summary>
        /// Bearer token; once it is non-empty, safeToken stops looking at the token file and the
        /// server until AuthenticateAsync replaces it.
        /// </summary>
        public string Token { get; set; }
        /// <summary>
        /// Set from the codigoGeneracion of the latest non-null response in SubmitFacturaDataAsync,
        /// whether or not that document was processed.
        /// </summary>
        public string CodigoGeneracion { get; set; }
        /// <summary>
        /// IsTestEnv compares EntPoint with this exact string using ordinal equality, so an address
        /// that differs only by case or a missing trailing slash does not count as the test
        /// endpoint.
        /// </summary>
        public string EntPointTest = "https://dte-gateway.example/API/";
        /// <summary>
        /// Starts equal to EntPointTest, so an instance built without an endpoint reports IsTestEnv
        /// as true. The trailing slash matters because relative paths such as "WS/authenticate" are
        /// appended after the last slash, giving .../API/WS/authenticate; without it the API
        /// segment would be replaced.
        /// </summary>
        public string EntPoint { get; set; } = "https://dte-gateway.example/API/";

        /// <summary>
        /// Login data sent by AuthenticateAsync, and sent again after a 401 in
        /// SubmitFacturaDataAsync; when it is null at construction it is filled from the auth file.
        /// </summary>
        public AuthenticateRequest Auth { get; set; } = null;
        /// <summary>
        /// Issuer used by DemoAsync and TestInvalidacionAsync; TestContingenciaAsync falls back to
        /// its own issuer when this is null.
        /// </summary>
        public AltaFacturaRequest.Emisor Emisor { get; set; } = null;

        /// <summary>
        /// Its DefaultRequestHeaders carry the bearer token for every request from this instance,
        /// and its BaseAddress resolves the relative paths used by all methods.
        /// </summary>
        private HttpClient _httpClient = new HttpClient();
        /// <summary>
        /// Built from the static EType, which is initialized before any instance exists, giving
        /// data/Salvador_last_token.txt under the application base directory.
        /// </summary>
        private string tokenfileName = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", $"{EType}_last_token.txt");

        /// <summary>
        /// Optional arguments override defaults only when they are non-null: a null entPoint keeps
        /// the test address, and a null token leaves Token empty so that the first request resolves
        /// it through safeToken.
        /// </summary>
        public SalvadorService(AuthenticateRequest auth = null, string entPoint = null, string token = null, AltaFacturaRequest.Emisor emisor = null)
        {
            Auth = auth;

            if (entPoint != null)
            {
                EntPoint = entPoint;
            }

            if (token != null)
            {
                Token = token;
            }


            Emisor = emisor;


            // Must come after the entPoint override so the client points at the chosen gateway; an
            // entPoint that is not an absolute URI makes the Uri constructor throw here.
            _httpClient.BaseAddress = new Uri(EntPoint);

            // Runs last so it can see whether auth was supplied; it acts only when Auth is still
            // null.
            safeInitEmisorAndAuth();
        }
        /// <summary>
        /// HttpClient refuses a BaseAddress change once it has sent its first request, so this
        /// works only before any request on this instance.
        /// </summary>
        public void SetEntPoint(string entPoint)
        {
            EntPoint = entPoint;

            _httpClient.BaseAddress = new Uri(EntPoint);
        }

        public bool IsTestEnv()
        {
            return EntPoint == EntPointTest;
        }

        /// <summary>
        /// When no credentials were passed, loads the issuer from data/Salvador_emisor.ini and the
        /// login from data/Salvador_auth.ini, each holding JSON. A missing file is created with the
        /// built-in values. An empty file, or one that fails to deserialize, leaves the built-in
        /// values in use without rewriting the file. In this branch any emisor given to the
        /// constructor is replaced.
        /// </summary>
        private void safeInitEmisorAndAuth()
        {
            if (Auth == null)
            {
                // 若未传入认证信息，则使用默认值
                string emisorFile = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", $"{EType}_emisor.ini");
                // Creates the data folder on first run so the writes below and the token file can
                // succeed; it does nothing if the folder already exists.
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(emisorFile));
                // Built-in issuer, used when the file is missing, empty or not readable as JSON.
                AltaFacturaRequest.Emisor emisor = new AltaFacturaRequest.Emisor
                {
                    nit = "06142911231019",
                    nrc = "3365556",
                    nombre = "COMERCIAL DEMO SOCIEDAD ANONIMA DE CAPITAL VARIABLE",
                    codActividad = "47119",
                    descActividad = "Almacenes (venta de diversos artículos)",
                    nombreComercial = "COMERCIAL DEMO",
                    tipoEstablecimiento = "02",
                    direccion = new AltaFacturaRequest.Direccion
                    {
                        Department = enumSalvadorDepartamento.SAN_SALVADOR,
                        municipio = $"23",
                        complemento = "AV. PRINCIPAL 100, EDIF. DEMO, SAN SALVADOR"
                    },
                    telefono = "20000018",
                    correo = "facturacion@emisor-demo.example"
                };

                if (System.IO.File.Exists(emisorFile))
                {
                    string fullJson = System.IO.File.ReadAllText(emisorFile);
                    // Checks only for null or empty text; a file holding only whitespace reaches
                    // the deserializer, which throws, and ends in the catch below.
                    if (!string.IsNullOrEmpty(fullJson))
                    {
                        try
                        {
                            // Replaces the whole default object, so fields missing from the file
                            // take the Emisor type's own defaults rather than the built-in values
                            // above.
                            emisor = System.Text.Json.JsonSerializer.Deserialize<AltaFacturaRequest.Emisor>(fullJson);
                        }
                        catch (Exception ex)
                        {
                            // A parse error is only logged, so construction continues with the
                            // built-in issuer.
                            Ultis.Log($"Error deserializing emisor: {ex.Message}");
                        }
                    }
                }
                else
                {
                    // 如果文件不存在，则创建一个新的文件并写入默认值
                    System.IO.File.WriteAllText(emisorFile, System.Text.Json.JsonSerializer.Serialize(emisor, Verifac.Utils.Options));
                }

                string authFile = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", $"{EType}_auth.ini");
                // Fallback login; AuthenticateAsync holds the same values for the case where Auth
                // is also null there.
                AuthenticateRequest authRequest = new AuthenticateRequest
                {
                    Username = "<USERNAME>",
                    password = "<PASSWORD>"
                };
                if (System.IO.File.Exists(authFile))
                {
                    string fullJson = System.IO.File.ReadAllText(authFile);
                    if (!string.IsNullOrEmpty(fullJson))
                    {
                        try
                        {
                            authRequest = System.Text.Json.JsonSerializer.Deserialize<AuthenticateRequest>(fullJson);
                        }
                        catch (Exception ex)
                        {
                            Ultis.Log($"Error deserializing auth: {ex.Message}");
                        }
                    }
                }
                else
                {
                    // 如果文件不存在，则创建一个新的文件并写入默认值
                    System.IO.File.WriteAllText(authFile, System.Text.Json.JsonSerializer.Serialize(authRequest, Verifac.Utils.Options));
                }
                // 如果 Auth 为 null，则使用默认值
                Emisor = emisor;
                // Set together with Emisor, so after this branch both come from the files or from
                // their defaults.
                Auth = authRequest;
            }
        }

        /// <summary>
        /// Resolves Token in three steps: keep a non-empty value in memory, else read the cached
        /// token file, else log in and save the new token. Within this class, only the 401 branch
        /// of SubmitFacturaDataAsync logs in again after a cached token is rejected.
        /// </summary>
        private async Task safeToken()
        {
            if (!string.IsNullOrEmpty(Token)) return;

            string token = string.Empty;
            // Ensures the data folder exists even when safeInitEmisorAndAuth skipped its own
            // creation because Auth was supplied.
            System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(tokenfileName));
            if (System.IO.File.Exists(tokenfileName))
            {
                token = System.IO.File.ReadAllText(tokenfileName);
            }
            // A missing file and an empty file both lead to a fresh login.
            if (string.IsNullOrEmpty(token))
            {
                await AuthenticateAsync();
                // AuthenticateAsync already writes the file on success; this second write stores
                // Token as it stands after that call.
                System.IO.File.WriteAllText(tokenfileName, Token);
            }
            else
            {
                // File content is used as it is read, including any trailing line break it may
                // hold.
                Token = token;
            }
        }
        /// <summary>
        /// Static so that the instance field initializer of tokenfileName can read it; it also
        /// names the emisor and auth files.
        /// </summary>
        static EInvoiveType EType = EInvoiveType.Salvador;
        /// <summary>
        /// Builds one sample document of the chosen type in the test ambiente and sends it through
        /// ValidateAndSendInvoiceAsync, logging every error on failure; numeroControl supplies the
        /// final segment of the control number. Types with no case below keep an empty receptor and
        /// an empty line item.
        /// </summary>
        public async Task<(bool, List<string>, AltaFacturaResponse)> DemoAsync(string numeroControl, enumSalvadorDTEType DTEType = enumSalvadorDTEType.D01_FC_Factura)
        {
            AltaFacturaRequest.IdentificacionFactura identificacion = new AltaFacturaRequest.IdentificacionFactura
            {
                AmbienteType = enumAmbiente.Pruebas,
                DTEType = DTEType,
            };

            AltaFacturaRequest.Emisor emisor = this.Emisor;

            AltaFacturaRequest.Receptor receptor = new AltaFacturaRequest.Receptor();

            List<AltaFacturaRequest.Cuerpodocumento> items = new List<AltaFacturaRequest.Cuerpodocumento>();

            AltaFacturaRequest.Resumen resumen = new AltaFacturaRequest.Resumen();


            // The middle segment is M001P followed by the enum's integer value plus 100, padded to
            // at least three digits; for an enum value of 1 this gives M001P101, and a value of
            // 900 or more would widen it to four digits.
            identificacion.numeroControl = $"DTE-{identificacion.DTEType.ToCodeString()}-M001P{((int)identificacion.DTEType + 100):D3}-" + numeroControl;



            Ultis.Log($"文档编号: {identificacion.numeroControl}");

            switch (DTEType)
            {
                // All receptor fields are null, so ValidateAndSendInvoiceAsync skips receptor
                // validation for this type because nombre is null.
                case enumSalvadorDTEType.D01_FC_Factura:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        DocumentoType = null,
                        numDocumento = null,
                        nrc = null,
                        nombre = null,
                        codActividad = null,
                        descActividad = null,
                        direccion = null,
                        telefono = null,
                        correo = null
                    };
                    break;
                case enumSalvadorDTEType.D03_CCF_Comprobante_de_credito_fiscal:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        nit = "01234567-8",
                        nombre = "CLIENTE DEMO PERSONA NATURAL",
                        nrc = "123456-7",
                        correo = "contabilidad@cliente-demo.example",
                        codActividad = "01140",
                        descActividad = "CULTIVO DE CAÑA DE AZUCAR",
                        direccion = new AltaFacturaRequest.Direccion { complemento = "CALLE DEMO #1, SAN SALVADOR", Department = enumSalvadorDepartamento.SAN_SALVADOR, MunicipioNombre = "SAN SALVADOR CENTRO" }
                    };

                    break;
                case enumSalvadorDTEType.D05_NC_Nota_de_credito:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        nit = "0614-241007-101-1",
                        nombre = "EMPRESA DEMO S.A DE C.V.",
                        nrc = "182531-5",
                        direccion = new AltaFacturaRequest.Direccion { Department = enumSalvadorDepartamento.SAN_SALVADOR, MunicipioNombre = "SAN SALVADOR", complemento = "COL. DEMO PJE. EJEMPLO #1, SAN SALVADOR" },
                        codActividad = "64920",
                        descActividad = "Asociaciones cooperativas de ahorro y crédito dedicadas a la intermediación financiera",
                        correo = "contacto1@cliente-demo.example"
                    };
                    break;
                case enumSalvadorDTEType.D11_FEX_出口发票:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        nombre = "EXPORTADORA DEMO, S.A. DE C.V.",
                        DocumentoType = enumSalvadorTipoDocumentoReceptor.Otro,
                        nrc = "82605-7",
                        numDocumento = "0614-271194-101-1",
                        codPais = "9300",
                        nombrePais = "EL SALVADOR",
                        complemento = "Fabricación de prendas de vestir para ambos sexos",
                        tipoPersona = 1,
                        descActividad = "Servicios n.c.p.",
                        correo = "contabilidad@cliente-demo.example",
                        direccion = new AltaFacturaRequest.Direccion { Department = enumSalvadorDepartamento.LA_LIBERTAD, MunicipioNombre = "LA LIBERTAD OESTE", complemento = "CARRETERA DEMO KM 1, ZONA FRANCA DEMO" }
                    };
                    break;
                // This type carries no receptor; the other party is supplied later as
                // sujetoExcluido.
                case enumSalvadorDTEType.D14_FSE_代交税发票:
                    receptor = null;
                    break;
                case enumSalvadorDTEType.先不做_D04_NR_Nota_de_remision:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        DocumentoType = enumSalvadorTipoDocumentoReceptor.NIT,
                        numDocumento = "06141210171058",
                        nrc = "2650160",
                        nombre = "JUAN PEREZ,LUIS FRANCISCO",
                        codActividad = "46900",
                        descActividad = "Venta al por mayor de otros productos",
                        nombreComercial = "PORTAFOLIO EMPRESARIAL, SA DE CV",
                        direccion = new AltaFacturaRequest.Direccion
                        {
                            complemento = "BARRIO DEMO CALLE EJEMPLO #1, SM",
                            MunicipioNombre = "CAROLINA",
                            Department = enumSalvadorDepartamento.SAN_MIGUEL
                        },
                        telefono = "70000000",
                        correo = "contacto3@cliente-demo.example",
                        bienTitulo = "04"
                    };
                    break;

                case enumSalvadorDTEType.先不做_D07_CR_Comprobante_de_retencion:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        DocumentoType = enumSalvadorTipoDocumentoReceptor.NIT,
                        numDocumento = "94501211931016",
                        nrc = "233420",
                        nombre = "Proyecto de USAID para la Gestión de las Finanzas Públicas",
                        codActividad = "42200",
                        descActividad = "Construcción de proyectos de servicio público",
                        direccion = new AltaFacturaRequest.Direccion
                        {
                            Department = enumSalvadorDepartamento.SAN_SALVADOR,
                            municipio = $"14",
                            complemento = "87 Avenida Norte y Calle El Mirador, Complejo World Trade Center, Torre Futura, Nivel 17-01"
                        },
                        telefono = "20000000",
                        correo = "contacto2@cliente-demo.example",
                        tipoPersona = null
                    };
                    break;
                case enumSalvadorDTEType.先不做_要测试通过_D06_ND_Nota_de_debito:
                    receptor = new AltaFacturaRequest.Receptor
                    {
                        nit = "06141003780029",
                        nrc = "1201834",
                        nombre = "COOPERATIVA DEMO DE R.L.",
                        codActividad = "64920",
                        descActividad = "Asociaciones cooperativas de ahorro y crédito dedicadas a la intermediación financiera",
                        nombreComercial = "COOPERATIVA DEMO DE R.L.",
                        direccion = new AltaFacturaRequest.Direccion
                        {
                            Department = enumSalvadorDepartamento.SAN_SALVADOR,
                            municipio = $"14",
                            complemento = "AV. DEMO #1, SAN SALVADOR."
                        },
                        telefono = "20000048",
                        correo = "contacto1@cliente-demo.example"
                    };
                    break;
                // Other types keep the empty Receptor created above.
                default:
                    break;
            }
            // With max at 2 the loop runs once, for j = 1, so the document has a single line with
            // i = 1; raising max adds lines whose quantity and price grow with i.
            var max = 2;
            for (int j = 1; j < max; j++)
            {

                var tmp = j;
                // Caps the line factor at 400 once j exceeds 5000; with the current max this never
                // applies.
                var i = tmp > 5000 ? 400 : tmp;
                // Stays an empty line for types without a case below, and is still added to the
                // list.
                AltaFacturaRequest.Cuerpodocumento one = new AltaFacturaRequest.Cuerpodocumento();
                switch (DTEType)
                {
                    // Price includes IVA here. For i = 1, ventaGravada is 10 and ivaItem is 10 ×
                    // 0.13 / 1.13 ≈ 1.1504, which later rounds to a totalIva of 1.15 and keeps the
                    // summary-level tributos at zero.
                    case enumSalvadorDTEType.D01_FC_Factura:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            tipoItem = 2,
                            descripcion = $"Mensualidad Smart",
                            cantidad = i,
                            precioUni = 10 * i,
                            ventaGravada = 10 * i * i,
                            ivaItem =      10 * i * i * (0.13m / 1.13m)
                        };
                        break;
                    // Price excludes IVA here. For i = 1, precioUni and ventaGravada are both 10 /
                    // 1.13 ≈ 8.8496; with ivaItem left unset, the tax is added in the summary
                    // instead of on the line.
                    case enumSalvadorDTEType.D03_CCF_Comprobante_de_credito_fiscal:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            tipoItem = 2,
                            descripcion = $"Clicks adicionales B/N Periodo del 01/02/2023 al 28/02/2023",
                            cantidad = i,
                            precioUni = 10 * i / 1.13m,
                            ventaGravada = 10 * i / 1.13m * i,
                            tributos = new List<string> { enumSalvadorTributo.IVA_13.ToTributoCode() },
                        };
                        break;
                    case enumSalvadorDTEType.先不做_要测试通过_D06_ND_Nota_de_debito:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            numeroDocumento = "23DS000C 003136",
                            descripcion = $"Clicks adicionales B/N Periodo del 01/02/2023 al 28/02/2023",
                            cantidad = i,
                            precioUni = 10 * i / 1.13m,
                            ventaGravada = 10 * i / 1.13m * i,
                            tributos = new List<string> { enumSalvadorTributo.IVA_13.ToTributoCode() },
                        };
                        break;
                    case enumSalvadorDTEType.先不做_D04_NR_Nota_de_remision:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            descripcion = $"Pedido n°{i}",
                            cantidad = i,
                            precioUni = 10 * i,
                            ventaGravada = 10 * i * i,
                            tributos = new List<string> { enumSalvadorTributo.IVA_13.ToTributoCode() },
                        };
                        break;
                    case enumSalvadorDTEType.D05_NC_Nota_de_credito:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            numeroDocumento = "23DS000C 003136",
                            descripcion = $"Clicks adicionales B/N Periodo del 01/02/2023 al 28/02/2023",
                            cantidad = i,
                            precioUni = 10 * i,
                            ventaGravada = 10 * i * i,
                            tributos = new List<string> { enumSalvadorTributo.IVA_13.ToTributoCode() },
                        };
                        break;
                    // For i = 1, montoSujetoGrav is 100 and ivaRetenido is 100 × 0.13 / 1.13 ≈
                    // 11.504, rounded here to 11.50; the summary sums these later.
                    case enumSalvadorDTEType.先不做_D07_CR_Comprobante_de_retencion:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            tipoDte = "03",
                            tipoDoc = 1,
                            numDocumento = $"7ED383AB-0488-44B4-89BA-6ACE2FE1B769",
                            fechaEmision = "2022-11-25",
                            montoSujetoGrav = 100m * i * i,
                            codigoRetencionMH = "22",
                            ivaRetenido = Math.Round(100m * i * i * (0.13m / 1.13m), 2),
                            descripcion = $"Cargo fijo Periodo del 01/12/2022 al 31/12/2022"
                        };
                        break;
                    case enumSalvadorDTEType.D11_FEX_出口发票:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            descripcion = $"Clicks adicionales B/N Periodo del 01/02/2023 al 28/02/2023",
                            cantidad = i,
                            precioUni = 10 * i,
                            ventaGravada = 10 * i * i,
                        };
                        break;
                    // Uses compra instead of ventaGravada, so for i = 1 the 10 flows into
                    // totalCompra, subTotal and totalPagar rather than into the sales totals.
                    case enumSalvadorDTEType.D14_FSE_代交税发票:
                        one = new AltaFacturaRequest.Cuerpodocumento
                        {
                            numItem = i,
                            tipoItem = 2,
                            descripcion = $"PAGO DE LA CUOTA DE SERVICIOS PROFESIONALES",
                            cantidad = i,
                            precioUni = 10 * i,
                            compra = 10 * i * i,
                        };
                        break;
                    default:
                        break;
                }
                // Added whatever the type, so the document has as many lines as loop passes.
                items.Add(one);
            }

            // Sums run over unrounded decimals; rounding to two places happens only when the
            // summary is built.
            var totalNoSuj = items.Sum(a => a.ventaNoSuj);
            var totalGravada = items.Sum(a => a.ventaGravada);
            var totalExenta = items.Sum(a => a.ventaExenta);
            var totalIva = items.Sum(a => a.ivaItem);
            // Summary-level IVA at 13% applies only when the lines' ivaItem values sum to zero and
            // at least one line lists tributos. For example, the D03 line gives (0 + 8.8496) ×
            // 0.13 ≈ 1.1504. Lines that set ivaItem, as in D01, get 0 here, so the tax is not
            // counted twice.
            var tributos = totalIva == 0 && items.Any(a => a.tributos != null) ? (totalNoSuj + totalGravada) * 0.13m : 0;
            var totalCompra = items.Sum(a => a.compra);

            // Worked through for D03 with one line: totalGravada is 8.85, subTotalVentas is 8.85,
            // and montoTotalOperacion is round(8.8496 + 1.1504) = 10.00, as is totalPagar. Each
            // field is rounded from the unrounded sums, so a total need not equal the sum of its
            // rounded parts.
            resumen = new AltaFacturaRequest.Resumen
            {
                totalNoSuj = Math.Round(totalNoSuj, 2),   // DTE的校验不允许大于两位小数。
                totalGravada = Math.Round(totalGravada, 2),
                subTotalVentas = Math.Round(totalNoSuj + totalGravada, 2),
                subTotal = Math.Round(totalNoSuj + totalGravada + totalCompra, 2),
                montoTotalOperacion = Math.Round(totalNoSuj + totalGravada + tributos, 2),
                totalPagar = Math.Round(totalNoSuj + totalGravada + tributos + totalCompra, 2),
                totalIva = Math.Round(totalIva, 2),
                porcentajeDescuento = 0,
                totalDescu = 0,
                totalCompra = totalCompra
            };
            // Uses the same condition as tributos above, so the list exists exactly when a
            // summary-level tax amount was computed, and it holds that amount rounded to two
            // places.
            resumen.tributos = (totalIva == 0 && items.Any(a => a.tributos != null)) ? new List<AltaFacturaRequest.Tributo> { new AltaFacturaRequest.Tributo { SalvadorTributo = enumSalvadorTributo.IVA_13, valor = Math.Round(tributos, 2) } } : null;
            AltaFacturaRequest item = new AltaFacturaRequest
            {
                identificacion = identificacion,
                emisor = emisor,
                receptor = receptor,
                cuerpoDocumento = items,
                resumen = resumen,
            };


            // Adds fields that only some types need, after the common summary exists; these
            // assignments change the summary object already placed in item.
            switch (DTEType)
            {
                // A credit note points at the fiscal-credit document it corrects: type 03, with
                // the same document number the line items cite.
                case enumSalvadorDTEType.D05_NC_Nota_de_credito:
                    item.documentoRelacionado = new List<Documentorelacionado>
                    {
                        new Documentorelacionado
                        {
                            tipoDocumento = "03",
                            tipoGeneracion = 1,
                            numeroDocumento = "23DS000C 003136",
                            fechaEmision = "2025-06-12"
                        }
                    };
                    break;
                case enumSalvadorDTEType.先不做_D07_CR_Comprobante_de_retencion:
                    // The ?? 0 counts lines without these amounts as zero; for the single sample
                    // line the totals are 100.00 and 11.50.
                    item.resumen.totalSujetoRetencion = Math.Round(items.Sum(a => a.montoSujetoGrav ?? 0), 2);
                    item.resumen.totalIVAretenido = Math.Round(items.Sum(a => a.ivaRetenido ?? 0), 2);
                    item.resumen.numPagoElectronico = null;
                    item.resumen.observaciones = null;
                    break;
                case enumSalvadorDTEType.先不做_要测试通过_D06_ND_Nota_de_debito:
                    item.resumen.saldoFavor = 1;
                    item.resumen.condicionOperacion = 1;
                    item.documentoRelacionado = new List<Documentorelacionado>
                    {
                        new Documentorelacionado
                        {
                            tipoDocumento = "03",
                            tipoGeneracion = 1,
                            numeroDocumento = "23DS000C 003136",
                            fechaEmision = "2025-06-12"
                        }
                    };
                    break;
                // Export settings go on the issuer and the summary; condicionOperacion 2 and the
                // Incoterms code and description are fixed for the sample.
                case enumSalvadorDTEType.D11_FEX_出口发票:
                    emisor.tipoItemExpor = 1;
                    emisor.recintoFiscal = "01";
                    emisor.regimen = "EX-1.1000.000";
                    item.resumen.condicionOperacion = 2;
                    item.resumen.codIncoterms = "01";
                    item.resumen.descIncoterms = "EXW-En fabrica";
                    item.resumen.numPagoElectronico = null;
                    item.resumen.observaciones = null;
                    break;
                case enumSalvadorDTEType.D14_FSE_代交税发票:
                    // Clears the receptor again, so only sujetoExcluido identifies the other party
                    // in the document that is sent.
                    item.receptor = null;
                    item.resumen.condicionOperacion = 2;
                    item.sujetoExcluido = new AltaFacturaRequest.SujetoExcluido
                    {
                        DocumentoType = enumSalvadorTipoDocumentoReceptor.NIT,
                        numDocumento = "06142906731259",
                        nombre = "Juan Peréz",
                        codActividad = "26400",
                        descActividad = "Fabricación de aparatos  electrónicos de consumo para audio, video radio y televisión",
                        direccion = new AltaFacturaRequest.Direccion
                        {
                            Department = enumSalvadorDepartamento.SAN_SALVADOR,
                            municipio = $"14",
                            complemento = "boulevard del ejercito km 3.5 San Salvador"
                        },
                        telefono = "20000001",
                        correo = "contacto1@cliente-demo.example"
                    };
                    break;
                case enumSalvadorDTEType.先不做_D08_CL_Comprobante_de_liquidacion:
                    break;
                case enumSalvadorDTEType.先不做_D09_DCL_Documento_contable_de_liquidacion:
                    break;
                case enumSalvadorDTEType.D03_CCF_Comprobante_de_credito_fiscal:
                    break;
                default:
                    break;
            }

            // Sending happens inside this call only if validation passes; DemoAsync itself makes
            // no HTTP request.
            var (success, errorList, facturaResponse) = await ValidateAndSendInvoiceAsync(item);
            if (!success)
            {
                foreach (var err in errorList)
                {
                    Ultis.Log(err);
                }
            }

            // The response can be non-null even when success is false, for example when the
            // gateway answered with a state other than PROCESADO.
            return (success, errorList, facturaResponse);
        }

        /// <summary>
        /// Runs before each request because AuthenticateAsync may have cleared the header, or the
        /// token may still be unknown.
        /// </summary>
        private async Task ApplyBearerToken()
        {
            await safeToken();
            _httpClient.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Bearer", Token);
        }

        /// <summary>
        /// POST /WS/authenticate
        /// </summary>
        public async Task<string> AuthenticateAsync(AuthenticateRequest request = null)
        {
            // Order of preference: the argument, then Auth, then fixed values.
            request = request ?? Auth ?? new AuthenticateRequest
            {
                Username = "<USERNAME>",
                password = "<PASSWORD>"
            };
            // Clearing the header keeps an old, possibly rejected token from being sent with the
            // login request.
            _httpClient.DefaultRequestHeaders.Authorization = null; // Remove any existing bearer token
            // The lambda returns null on a non-success status; how retries react to that is
            // decided by Ultis.RetryAsync, which is called with three attempts and a 1000 ms
            // delay.
            return await Ultis.RetryAsync(async () =>
            {
                var response = await _httpClient.PostAsJsonAsync("WS/authenticate", request);
                if (response.IsSuccessStatusCode)
                {
                    var authResponse = await response.Content.ReadFromJsonAsync<AuthenticateResponse>();
                    // A success response without a token in its body leaves Token null, which is
                    // logged as empty.
                    Token = authResponse?.token;
                    Ultis.Log(string.IsNullOrEmpty(Token) ? "Token: (empty)" : "Token received.");

                    // Saves the token so a later instance can reuse it through safeToken without
                    // logging in.
                    System.IO.File.WriteAllText(tokenfileName, Token);

                    // Token is now set, so when it is non-empty the nested safeToken call returns
                    // at once, and this only reinstalls the bearer header that was cleared above.
                    await ApplyBearerToken();

                    return Token;
                }
                else
                {
                    Ultis.Log($"Error: {response.StatusCode}");
                    return null;
                }
            }, maxAttempts: 3, delayMilliseconds: 1000);
        }

        /// <summary>
        /// Posts the invoice data to the given endpoint.
        /// </summary>
        /// <param name="url">The relative endpoint address.</param>
        /// <param name="item">The document to be submitted.</param>
        /// <returns>The processing response, or null on failure.</returns>
        public async Task<AltaFacturaResponse> SubmitFacturaDataAsync(string url, object item)
        {
            // The header is applied once, before the retry wrapper; within an attempt, a 401
            // triggers a new login, which reinstalls the header before the single repeated post.
            await ApplyBearerToken();
            return await Ultis.RetryAsync(async () =>
            {
                var response = await _httpClient.PostAsJsonAsync(url, item);
                if (!response.IsSuccessStatusCode)
                {
                    var errorContent = await response.Content.ReadAsStringAsync();
                    Ultis.Log($"请求失败，状态码: {response.StatusCode}");
                    Ultis.Log($"错误内容: {errorContent}");
                    Ultis.Log($"JSON:\n{System.Text.Json.JsonSerializer.Serialize(item, Verifac.Utils.Options)}");
                    // Only a 401 gets a second try within the attempt: it logs in again with Auth
                    // and reposts the same item. Every other error status returns null right away.
                    if (response.StatusCode == System.Net.HttpStatusCode.Unauthorized)
                    {
                        Ultis.Log("Token 可能已过期，请重新认证。");
                        await AuthenticateAsync(Auth);
                        response = await _httpClient.PostAsJsonAsync(url, item);
                        if (!response.IsSuccessStatusCode)
                        {
                            Ultis.Log($"重新请求失败，状态码: {response.StatusCode}");
                            return null; // Return null if still not successful
                        }
                    }
                    else
                    {
                        Ultis.Log("请求失败，无法处理响应。请检查请求数据或联系服务提供商。");
                        return null; // Return null for other errors
                    }
                }
                // Reached both on a first success and after a successful repost following a 401.
                var altaFacturaResponse = await response.Content.ReadFromJsonAsync<AltaFacturaResponse>();
                if (altaFacturaResponse != null)
                {
                    var json = System.Text.Json.JsonSerializer.Serialize(altaFacturaResponse, Verifac.Utils.Options);
                    Ultis.Log($"{json}");
                    // Stored even when the state is not PROCESADO, so CodigoGeneracion may refer
                    // to a rejected document.
                    CodigoGeneracion = altaFacturaResponse.codigoGeneracion;
                    // The sent JSON is logged for diagnosis, yet the response is still returned;
                    // callers such as ValidateAndSendInvoiceAsync decide what the state means.
                    if (altaFacturaResponse.estado != "PROCESADO")
                    {
                        Ultis.Log($"JSON:\n{System.Text.Json.JsonSerializer.Serialize(item, Verifac.Utils.Options)}");
                    }
                    return altaFacturaResponse; // Return the response object with details about the processed document
                }
                else
                {
                    Ultis.Log("No response received.");
                    return null; // Return null if no response is received
                }
            }, maxAttempts: 3, delayMilliseconds: 1000);
        }


        /// <summary>
        /// POST /datos/consultar/DTE
        /// </summary>
        public async Task<AltaFacturaResponse> ConsultarAsync(string codigoGeneracion)
        {
            // Refuses to send when there is no code, returning null without touching the token or
            // the network.
            if (string.IsNullOrEmpty(codigoGeneracion))
            {
                Ultis.Log("Código de generación no puede ser nulo o vacío.");
                return null; // Return null if the code is invalid
            }
            var request = new ConsultarRequest(codigoGeneracion);
            await ApplyBearerToken();
            return await Ultis.RetryAsync(async () =>
            {
                // Reads the answer as an AltaFacturaResponse, so the caller gets the selloRecibido
                // and fhProcesamiento of the queried document.
                var response = await _httpClient.PostAsJsonAsync("datos/Consultar/DTE", request);
                if (response.IsSuccessStatusCode)
                {
                    var consultarResponse = await response.Content.ReadFromJsonAsync<AltaFacturaResponse>();
                    Ultis.Log($"selloRecibido: {consultarResponse?.selloRecibido}");
                    Ultis.Log($"fhProcesamiento: {consultarResponse?.fhProcesamiento}");
                    var json = System.Text.Json.JsonSerializer.Serialize(consultarResponse, Verifac.Utils.Options);
                    Ultis.Log($"{json}");
                    return consultarResponse;
                }
                else
                {
                    Ultis.Log($"Error: {response.StatusCode}");
                    return null;
                }
            }, maxAttempts: 3, delayMilliseconds: 1000);
        }

        /// <summary>
        /// 测试 /datos/insertar/anulacionMH 接口
        /// </summary>
        public async Task TestInvalidacionAsync(string codigoGeneracion, string selloRecibido, string numeroControl, string fecEmi)
        {
            // 构造请求数据
            var request = new DteInvalidacionRequest
            {
                identificacion = new IdentificacionInvalidacion
                {
                    version = 2,
                    ambiente = "00",
                },
                emisor = this.Emisor,
                documento = new DocumentoInvalidacion
                {
                    tipoDte = "01",
                    codigoGeneracion = codigoGeneracion,
                    selloRecibido = selloRecibido,
                    numeroControl = numeroControl,
                    fecEmi = fecEmi,
                },
                motivo = new MotivoInvalidacion
                {

                }
            };
            // Requires Emisor to be non-null, since the request's issuer is dereferenced here.
            request.emisor.nomEstablecimiento = $"Sucursal / Agencia";

            await ApplyBearerToken();
            // A single post with no RetryAsync wrapper and no 401 handling; the outcome is only
            // logged, and nothing is returned.
            var response = await _httpClient.PostAsJsonAsync("datos/insertar/anulacionMH", request);
            if (response.IsSuccessStatusCode)
            {
                var consultarResponse = await response.Content.ReadFromJsonAsync<AltaFacturaResponse>();
                var json = System.Text.Json.JsonSerializer.Serialize(consultarResponse, Verifac.Utils.Options);
                Ultis.Log($"{json}");
                Ultis.Log($"selloRecibido: {consultarResponse?.selloRecibido}");
                Ultis.Log($"fhProcesamiento: {consultarResponse?.fhProcesamiento}");
                // Logs the request JSON when the gateway did not process the cancellation or
                // returned no body.
                if (consultarResponse?.estado != "PROCESADO")
                {
                    Ultis.Log($"JSON:\n{System.Text.Json.JsonSerializer.Serialize(request, Verifac.Utils.Options)}");
                }
            }
            else
            {
                Ultis.Log($"Error: {response.StatusCode}");
                Ultis.Log($"JSON:\n{System.Text.Json.JsonSerializer.Serialize(request, Verifac.Utils.Options)}");
            }
        }

        /// <summary>
        /// 应急机制DTE发票测试（离线状态下的应急发票）
        /// </summary>
        public async Task TestContingenciaAsync()
        {
            // 构造应急机制DTE请求 JSON（根据接口文档示例）
            var emisor = this.Emisor ?? new AltaFacturaRequest.Emisor
            {
                nit = "06142911231019",
                nrc = "3365556",
                nombre = "COMERCIAL DEMO SOCIEDAD ANONIMA DE CAPITAL VARIABLE",
                codActividad = "47119",
                descActividad = "Almacenes (venta de diversos artículos)",
                nombreComercial = "COMERCIAL DEMO",
                tipoEstablecimiento = "02",
                direccion = new AltaFacturaRequest.Direccion
                {
                    Department = enumSalvadorDepartamento.SAN_SALVADOR,
                    municipio = $"23",
                    complemento = "AV. PRINCIPAL 100, EDIF. DEMO, SAN SALVADOR"
                },
                telefono = "20000018",
                correo = "facturacion@emisor-demo.example",
                codEstableMH = "0000",
                codEstable = "0000",
                codPuntoVentaMH = "0000",
                codPuntoVenta = "0000"
            };

            // Fixed contingency document: a fresh uppercase GUID as codigoGeneracion on each call,
            // a prior-model contingency operation, and a single non-subject line of 100 whose
            // summary totals all equal 100 with zero IVA.
            var item = new AltaFacturaRequest
            {
                identificacion = new AltaFacturaRequest.IdentificacionFactura
                {
                    AmbienteType = enumAmbiente.Pruebas,
                    DTEType = enumSalvadorDTEType.D03_CCF_Comprobante_de_credito_fiscal, // 示例用CCF，可根据实际业务调整
                    numeroControl = "DTE-03-M001P001-0000000000000539", // 应急发票编号格式
                    codigoGeneracion = Guid.NewGuid().ToString().ToUpperInvariant(), // GUID 格式
                    tipoModelo = enumTipoModelo.Previo,
                    tipoOperacion = enumTipoOperacion.Contingencia,
                    tipoContingencia = enumSalvadorTipoContingencia.FallaInternetEmisor,
                    motivoContin = "Falla en el suministro de servicio de Internet del Emisor",
                    tipoMoneda = "USD"
                },
                emisor = emisor,
                receptor = new AltaFacturaRequest.Receptor
                {
                    nombre = "CLIENTES VARIOS",
                    correo = "correodeejemplo@gmail.com"
                },
                cuerpoDocumento = new List<AltaFacturaRequest.Cuerpodocumento>
    {
        new AltaFacturaRequest.Cuerpodocumento
        {
            // Line values match the summary: a ventaNoSuj of 100 gives totalNoSuj, subTotalVentas,
            // subTotal, montoTotalOperacion and totalPagar of 100 each.
            numItem = 1,
            tipoItem = 1,
            cantidad = 1,
            uniMedida = 59,
            descripcion = "应急测试商品",
            precioUni = 100,
            montoDescu = 0,
            ventaNoSuj = 100,
            ventaExenta = 0,
            ventaGravada = 0,
            psv = 0,
            noGravado = 0,
            ivaItem = 0
        }
    },
                resumen = new AltaFacturaRequest.Resumen
                {
                    totalNoSuj = 100,
                    totalExenta = 0,
                    totalGravada = 0,
                    subTotalVentas = 100,
                    descuNoSuj = 0,
                    descuExenta = 0,
                    descuGravada = 0,
                    porcentajeDescuento = 0,
                    totalDescu = 0,
                    tributos = null,
                    subTotal = 100,
                    ivaRete1 = 0,
                    reteRenta = 0,
                    montoTotalOperacion = 100,
                    totalNoGravado = 0,
                    totalPagar = 100,
                    totalLetras = "CIEN DOLARES CON 00/100",
                    totalIva = 0,
                    saldoFavor = 0,
                    condicionOperacion = 1,
                    pagos = null,
                    numPagoElectronico = "0.0"
                },
              };
            // Logged with default serializer options plus indentation, while PostAsJsonAsync uses
            // the web defaults with camelCase names, so the logged text may differ in naming and
            // escaping from what is sent.
            var json = System.Text.Json.JsonSerializer.Serialize(item, new System.Text.Json.JsonSerializerOptions { WriteIndented = true });
            Ultis.Log("Contingencia DTE请求JSON：");
            Ultis.Log(json);

            // 提交请求（自动重试）
            var response = await SubmitFacturaDataAsync("datos/insertar/general", item);

            if (response != null)
            {
                Ultis.Log("接口响应：");
                Ultis.Log(System.Text.Json.JsonSerializer.Serialize(response, new System.Text.Json.JsonSerializerOptions { WriteIndented = true }));
            }
            else
            {
                Ultis.Log("未收到有效响应。");
            }
        }

        /// <summary>
        /// Validates the issuer, the receptor, each line and the summary against their
        /// data-annotation attributes, collecting every message with a prefix; only an empty error
        /// list leads to submission. Returns (true, an empty list, the response) only for the state
        /// PROCESADO. Otherwise it returns false with the collected messages and whatever response
        /// came back, which may be null.
        /// </summary>
        public async Task<(bool, List<string>, AltaFacturaResponse)> ValidateAndSendInvoiceAsync(AltaFacturaRequest item)
        {
            var errors = new List<string>();

            if (item.emisor != null)
            {
                var context = new ValidationContext(item.emisor, serviceProvider: null, items: null);
                var results = new List<ValidationResult>();
                // TryValidateObject checks only this object's own properties and does not descend
                // into nested objects such as direccion.
                bool isValidEmisor = Validator.TryValidateObject(item.emisor, context, results, validateAllProperties: true);
                if (!isValidEmisor)
                {
                    errors.AddRange(results.Select(r => $"Emisor: {r.ErrorMessage}"));
                }
            }
            else
            {
                // A missing issuer is an error, whereas a missing receptor is not.
                errors.Add("Emisor 不能为空。");
            }

            // A receptor without nombre, as in the D01 sample, is skipped entirely, and a null
            // receptor adds no error.
            if (item.receptor != null && item.receptor.nombre != null)
            {
                var receptorContext = new ValidationContext(item.receptor, serviceProvider: null, items: null);
                var receptorResults = new List<ValidationResult>();
                bool receptorIsValid = Validator.TryValidateObject(item.receptor, receptorContext, receptorResults, validateAllProperties: true);
                if (!receptorIsValid)
                {
                    errors.AddRange(receptorResults.Select(r => $"Receptor: {r.ErrorMessage}"));
                }
            }

            if (item.cuerpoDocumento != null && item.cuerpoDocumento.Count > 0)
            {
                for (int idx = 0; idx < item.cuerpoDocumento.Count; idx++)
                {
                    var itemContext = new ValidationContext(item.cuerpoDocumento[idx], serviceProvider: null, items: null);
                    var itemresults = new List<ValidationResult>();
                    bool itemIsValid = Validator.TryValidateObject(item.cuerpoDocumento[idx], itemContext, itemresults, validateAllProperties: true);
                    if (!itemIsValid)
                    {
                        // The prefix numbers lines from 1, so Item[1] is the first element of
                        // cuerpoDocumento.
                        errors.AddRange(itemresults.Select(r => $"Item[{idx + 1}]: {r.ErrorMessage}"));
                    }
                }
            }
            else
            {
                errors.Add("明细（cuerpoDocumento）不能为空。");
            }

            if (item.resumen != null)
            {
                var resumenContext = new ValidationContext(item.resumen, serviceProvider: null, items: null);
                var resumenResults = new List<ValidationResult>();
                bool resumenIsValid = Validator.TryValidateObject(item.resumen, resumenContext, resumenResults, validateAllProperties: true);
                if (!resumenIsValid)
                {
                    errors.AddRange(resumenResults.Select(r => $"Resumen: {r.ErrorMessage}"));
                }
            }
            else
            {
                errors.Add("Resumen 不能为空。");
            }

            // Any validation error returns before a token is fetched or a request is sent.
            if (errors.Count > 0)
            {
                return (false, errors, null);
            }
            var res = await SubmitFacturaDataAsync("datos/insertar/general", item);

            // The null-conditional makes a null response fall through to the failure path.
            if (res?.estado == "PROCESADO")
            {
                return (true, new List<string>(), res);
            }

            // Gateway observations come first in the list, followed by one generic failure
            // message.
            if (res?.observaciones != null)
            {
                errors.AddRange(res.observaciones.Select(r => $"{r}"));
            }
            errors.Add("发票提交失败或未被处理。");
            return (false, errors, res);
        }
    }

}
