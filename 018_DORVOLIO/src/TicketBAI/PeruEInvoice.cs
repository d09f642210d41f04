/*
 * Collects e-invoicing helpers: a builder for the customer tax-ID lookup address, a sample invoice
 * parsed from embedded JSON, relative endpoint paths for orders, and a small key reply type.
 */
using System.Net.Http;
using Instances;
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using Newtonsoft.Json.Linq;
using System.Runtime.Remoting.Messaging;

namespace DORVOLIO.TicketBAI
{
    public class PeruEInvoice
    {
        /// <summary>
        /// Interpolates the enum member's name, so PeruVerificationType.ruc yields a "ruc" path
        /// segment. The document and token are inserted as they are, with no URL encoding.
        /// </summary>
        public static string Peru验证客户税号Get(string document, PeruModels.PeruVerificationType api, string api_token) => $"https://api.peruapis.com/v1/{api}?document={document}&api_token={api_token}";


        /// <summary>
        /// Newtonsoft skips get-only properties when reading. The JSON's customer_document_type,
        /// invoice_type, currency and channel are therefore ignored, and those values come from the
        /// enum defaults set in PeruInvoice. The null-coalescing fallback returns an empty invoice
        /// if parsing yields null.
        /// </summary>
        public static PeruModels.PeruInvoice Demo()
        {
            string jsonStr = "{\r\n    \"customer_name\": \"EMPRESA DEMO SAC\",\r\n    \"customer_document_type\": 6,\r\n    \"customer_document_number\": \"20000000001\",\r\n    \"customer_address\": \"AV LIMA 123\",\r\n    \"customer_phone\": \"900000000\",\r\n    \"customer_email\": \"contacto@empresa.example\",\r\n    \"shipping_address\": \"AV GRAU 256\",\r\n    \"invoice_type\": \"01\",\r\n    \"invoice_operation\": \"0101\",\r\n    \"date\": \"2021-11-26 15:36:06\",\r\n    \"total\": 100,\r\n    \"items\": [\r\n        {\r\n            \"name\": \"Chilaquiles\",\r\n            \"code\": \"1102\",\r\n            \"qty\": -2,\r\n            \"price\": 40,\r\n            \"tax_percent\": 18,\r\n            \"tax_apply\": 10,\r\n            \"discount_percent\": 5\r\n        },\r\n        {\r\n            \"name\": \"PEPSI COLA\",\r\n            \"code\": \"PE134\",\r\n            \"qty\": 1,\r\n            \"price\": 60,\r\n            \"tax_percent\": 18,\r\n            \"tax_apply\": 10,\r\n            \"discount_percent\": 5\r\n        }\r\n    ],\r\n    \"currency\": \"PEN\",\r\n    \"currency_symbol\": \"S/\",\r\n    \"shipping_method\": \"flat-rate\",\r\n    \"channel\": \"rappi\",\r\n    \"payment_method\": \"aaaa\",\r\n    \"payment_condition\": \"cash\",\r\n    \"dues\": null,\r\n    \"total_due\": 0,\r\n    \"email_send\": false,\r\n    \"fetch_company\": false\r\n}";
            var pod = JsonConvert.DeserializeObject<PeruModels.PeruInvoice>(jsonStr);
            return pod ?? new();
        }

        /// <summary>
        /// These are relative paths with no host. They are public and not readonly, so any caller
        /// can reassign them for the whole process.
        /// </summary>
        public static string Peru发票 = "sales/orders";
        public static string Peru列出发票Get = "/sales/orders?pageSize=20&created_at=2023-01-01*2023-10-31&filter_date=date&api_token=YOUR_API_TOKEN";
        public static string Peru取消发票Get = "sales/orders/582/cancel";
        public static string Peru凭证状态查询 = "?";

        public class PeruEInvoiceKeyRespone
        {
            public bool creado { get; set; }
            public string claveacceso { get; set; }
        }

    }
}
