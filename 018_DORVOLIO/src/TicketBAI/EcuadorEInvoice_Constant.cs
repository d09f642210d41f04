/*
 * Builds sample EcuadorInvoice objects for trying out the request models. Demo and Demo5
 * deserialize fixed JSON, and TestDates sets the typed inputs so that the issuer's sequence number
 * and date, the buyer's identification code and the item codes are derived. None of the methods
 * sends anything. Each returns the built invoice to the caller.
 */
using System;
using System.Collections.Generic;

namespace DORVOLIO.TicketBAI
{
    public partial class EcuadorEInvoice
    {
        public static EcuadorInvoice Demo()
        {
            string json = @"{
  ""api_key"": ""API_KEY_PLACEHOLDER"",
  ""codigoDoc"": ""01"",
  ""emisor"": {
    ""manejo_interno_secuencia"": ""NO"",
    ""secuencial"": ""000000002"",
    ""fecha_emision"": ""2018/01/10""
  },
  ""comprador"": {
    ""tipo_identificacion"": ""04"",
    ""identificacion"": ""0990000000001"",
    ""razon_social"": ""COMERCIAL EJEMPLO S.A."",
    ""direccion"": ""AV. PRINCIPAL 100 Y CALLE SECUNDARIA"",
    ""telefono"": ""2 000000"",
    ""celular"": null,
    ""correo"": ""facturacion@ejemplo.example""
  },
  ""items"": [
    {
      ""codigo_principal"": ""900053"",
      ""codigoauxiliar"": null,
      ""descripcion"": ""FRESSITA AMBIENTAL FRUTILLA"",
      ""tipoproducto"": 2,
      ""tipo_iva"": 2,
      ""precio_unitario"": 1.08,
      ""cantidad"": 24,
      ""descuento"": 0,
      ""tipo_ice"": 2034,
      ""valor_ice"": 2.34,
      ""tarifa_ice"": 15
    }
  ],
  ""pagos"": [
    {
      ""tipo"": ""20"",
      ""total"": ""29.03""
    }
  ],
  ""informacion_adicional"": [
    {
      ""nombre"": ""Observaciones"",
      ""detalle"": ""0000000000 - TIENDA EJEMPLO""
    }
  ]
}";

            // Only members with setters are filled from this sample, so "codigoDoc" is dropped,
            // and CodigoDoc comes from 收据类型's default FACTURA, "01". JSON names match the
            // PascalCase properties because Newtonsoft matches names case-insensitively.
            var invoice = Newtonsoft.Json.JsonConvert.DeserializeObject<EcuadorInvoice>(json);
            // Tipoproducto has no setter, so the sample's "tipoproducto": 2 is dropped and the
            // item serializes back as 1 from the default 商品. "tipo_iva": 2 goes through the setter
            // and replaces the default 4. The payment's "tipo": "20" is kept as explicit text.
            return invoice;
        }
        /// <summary>
        /// Builds an invoice from typed values so that the computed properties fill the JSON
        /// fields. A null comprador is replaced by a sample tax-number buyer, and a null api_key by
        /// the placeholder.
        /// </summary>
        public static EcuadorInvoice TestDates(Cliente comprador , int facturaNO , string api_key = null )
        {
            comprador = comprador ?? new Cliente()
            {
                类型 = 客户类型.税号 ,
                Identificacion = "0990000000001" ,
                Razon_social = "COMERCIAL EJEMPLO S.A." ,
                direccion = "AV. PRINCIPAL 100 Y CALLE SECUNDARIA" ,
                telefono = "2 000000" ,
                correo = "facturacion@ejemplo.example" ,
            };

            // The single item relies on the defaults: Tipoproducto comes out as 1 and Tipo_iva as
            // 4 from the _15 rate. 10 × 10 with no discount gives a line base of 100.
            var items = new List<EcuadorInvoiceProduct>() {
                new EcuadorInvoiceProduct()
                {
                    Codigo_principal = "900053",//SKU
                    Codigoauxiliar = null,//Barcode
                    Descripcion = "FRESSITA AMBIENTAL FRUTILLA",
                    类型 =商品类型.商品,
                    计税类型 = 税务类型.IVA,
                    Precio_unitario =10,//UnitPrice,
                    Cantidad = 10,// Num,
                    Descuento = 0,//deduction,
                }
            };
            // With UseFacturaSerial left false, the issuer sends "NO". Secuencial is facturaNO
            // padded to nine digits, for example 453 gives "000000453", and Fecha_emision is
            // today's date. Pagos, Informacion_adicional and Documento_modificado stay null.
            var invoice = new EcuadorInvoice()
            {
                Api_key =api_key ?? "API_KEY_PLACEHOLDER" ,
                收据类型 = 收据类型代码.FACTURA, 
                Emisor = new Emisor()
                {
                    FacturaID = facturaNO,
                    OrderDate = DateTime.Now ,
                },
                Comprador = comprador,
                Items = items ,
            };
            return invoice;
        }
        public static EcuadorInvoice Demo5()
        {
            // This credit-note sample carries documento_modificado, which binds to
            // Documento_modificado. As with Demo, "codigoDoc" "04" is not read back, so 收据类型 is
            // set below to make CodigoDoc "04".
            string json = @"{
  ""api_key"": ""API_KEY_PLACEHOLDER"",
  ""codigoDoc"": ""04"",
  ""emisor"": {
    ""manejo_interno_secuencia"": ""NO"",
    ""secuencial"": ""000000002"",
    ""fecha_emision"": ""2023/03/24""
  },
  ""comprador"": {
    ""tipo_identificacion"": ""04"",
    ""identificacion"": ""0990000000001"",
    ""razon_social"": ""COMERCIAL EJEMPLO S.A."",
    ""direccion"": ""AV. PRINCIPAL 100 Y CALLE SECUNDARIA"",
    ""telefono"": ""2 000000"",
    ""celular"": null,
    ""correo"": ""facturacion@ejemplo.example""
  },
  ""items"": [
    {
      ""codigo_principal"": ""AVBC0026"",
      ""codigoauxiliar"": null,
      ""descripcion"": ""Coca Cola Light"",
      ""tipoproducto"": 2,
      ""tipo_iva"": 2,
      ""precio_unitario"": 10,
      ""cantidad"": 10,
      ""descuento"": 0,
      ""tipo_ice"": 0,
      ""valor_ice"": 0
    }
  ],
  ""documento_modificado"": {
    ""codigo_documento_sustento"": ""01"",
    ""numero_documento_sustento"": ""001002000000453"",
    ""fecha_documento_sustento"": ""2023/04/17"",
    ""motivo"": ""ANULACION DE FACTURAS / QUITAMOS UN PRODUCTO"",
    ""anula_comprobante"": ""SI""
  },
  ""informacion_adicional"": [
    {
      ""nombre"": ""Observaciones"",
      ""detalle"": ""0000000000 - TIENDA EJEMPLO""
    }
  ]
}";
            // The item has no "tarifa_ice", so Tarifa_ice keeps its default 0, and its
            // "tipoproducto": 2 is dropped as in Demo. The document's motivo and anula_comprobante
            // texts are the same as Documento_Modi's defaults.
            var invoice = Newtonsoft.Json.JsonConvert.DeserializeObject<EcuadorInvoice>(json);
            invoice.收据类型 = 收据类型代码.CREDITO;
            return invoice;
        }
    }
  
}
