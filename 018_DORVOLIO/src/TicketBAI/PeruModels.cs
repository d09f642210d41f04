/*
 * Defines the request and reply shapes for an e-invoicing service and for a customer ID lookup,
 * plus the enums that feed them. PeruInvoice and its credit-note subclass keep typed enum
 * properties marked JsonIgnore and expose get-only string properties computed from them. Callers
 * therefore set enums, while the serialized body carries codes. Replies expose a success flag and
 * a "message" text, and the invoice reply derives an error code and a summary from them.
 */
using Instances;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Net.Http;
using static DORVOLIO.TicketBAI.PeruModels;
using static Instances.Enum;

namespace DORVOLIO.TicketBAI
{
    public class PeruModels
    {
        public PeruModels()
        {
        }
        /// <summary>
        /// Invoice request body. Properties marked JsonIgnore carry local identifiers and typed
        /// settings; every other public property is written to JSON under its own name.
        /// </summary>
        public class PeruInvoice
        {
            /// <summary>
            /// These local identifiers, OrderDate and TaxType are never serialized. The ids are
            /// nullable, so an unset value stays null instead of 0.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public int? CustomerID { get; set; }
            [Newtonsoft.Json.JsonIgnore]
            public int? FacturaID { get; set; }
            public string customer_name { get; set; }
            [Newtonsoft.Json.JsonIgnore]
            public System.DateTime OrderDate { get; set; }
            [Newtonsoft.Json.JsonIgnore]
            public int? TaxType { get; set; }
            /// <summary>
            /// Typed customer document kind, defaulting to 税号RUC. Set this rather than
            /// customer_document_type, which has no setter.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public PeruModels.客户类型 客户类型 { get; set; } = PeruModels.客户类型.税号RUC;
            /// <summary>
            /// Get-only, so it is written when serializing but skipped when deserializing. Its text
            /// comes from GetEnumName on 客户类型, so the member values and Description texts of that
            /// enum decide what is sent.
            /// </summary>
            public string customer_document_type
            {
                get
                {
                    return this.客户类型.GetEnumName();
                }
            }
            public string customer_document_number { get; set; }
            public string customer_address { get; set; }
            public string customer_phone { get; set; }
            public string customer_email { get; set; }
            public string shipping_address { get; set; }

            /// <summary>
            /// Defaults to Factura. invoice_type is derived from it through IntToD2 and, being
            /// get-only, cannot be set from JSON.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public PeruModels.InvoiceType 单据类型 { get; set; } = PeruModels.InvoiceType.Factura;
            public string invoice_type
            {
                get
                {
                    return this.单据类型.IntToD2();
                }
            }
            public string invoice_operation { get; set; } = "0101";
            public string date { get; set; }
            public decimal total { get; set; }
           
            /// <summary>
            /// Under default serializer settings, a null list is written as JSON null rather than
            /// left out.
            /// </summary>
            public List<PeruModels.PeruInvoiceProduct> items { get; set; }
            /// <summary>
            /// Typed currency, defaulting to PEN. The currency property sends the member name
            /// through ToString, so USD becomes "USD", not the Description text.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public PeruModels.Moneda currencys { get; set; } = PeruModels.Moneda.PEN;
            public string currency
            {
                get
                {
					return this.currencys.ToString();
				}
            }
            /// <summary>
            /// currency_symbol does not depend on currencys, so switching to USD leaves "S/" in
            /// place unless this is changed too.
            /// </summary>
            public string currency_symbol { get; set; } = "S/";
            public string shipping_method { get; set; }
            /// <summary>
            /// channel sends the member name exactly as declared, so Local becomes "Local" with a
            /// capital L.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public PeruModels.Canals Canals { get; set; } = PeruModels.Canals.Rappi;
            public string channel
            {
                get
                {
                    return this.Canals.ToString();
                }
            }
            public string payment_method { get; set; } = "cash";
            public string payment_condition { get; set; } = "cash";
            public string dues { get; set; }
            public int? total_due { get; set; }
            public bool email_send { get; set; }
            public bool fetch_company { get; set; }

        }
        /// <summary>
        /// Credit-note body: it inherits every invoice field and adds the referenced document's
        /// type, reason, serie and number. The inherited 单据类型 still defaults to Factura and is set
        /// independently of 退单类型.
        /// </summary>
        public class PeruNotaDeCredito : PeruInvoice
        {
 
            public string notes { get; set; }

            /// <summary>
            /// Type of the document being modified, defaulting to Factura. modificator is derived
            /// from it the same way invoice_type is.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public PeruModels.InvoiceType 退单类型 { get; set; } = PeruModels.InvoiceType.Factura;
            public string modificator
            {
                get
					
				  => this.退单类型.IntToD2();
                
            }

            /// <summary>
            /// Reason for the note, defaulting to 取消 (value 1). modificator_type passes it through
            /// IntToD2.
            /// </summary>
            [Newtonsoft.Json.JsonIgnore]
            public PeruModels.ModificatorType 退单原因 { get; set; } = PeruModels.ModificatorType.取消;
            public string modificator_type
            {
                get
                    
                    =>this.退单原因.IntToD2();
            }
            public string modificator_serie { get; set; }
            public string modificator_number { get; set; }
            /// <summary>
            /// Defaults to 1, so a warehouse id is sent even when the caller never sets one.
            /// </summary>
            public int? warehouse_id { get; set; } = 1;
        }

        /// <summary>
        /// One line item. DisplayName labels the members for display components that read them; the
        /// JSON keys are still the property names.
        /// </summary>
        public class PeruInvoiceProduct
        {
            [DisplayName("条码")]
            public string code { get; set; }
            [DisplayName("商品")]
            public string name { get; set; }
            [DisplayName("数量")]
            public decimal qty { get; set; }
            [DisplayName("含税价")]
            public decimal price { get; set; }
            /// <summary>
            /// The numeric types are mixed: qty and price are decimal, discount_percent is double
            /// and tax_percent is float. Arithmetic that combines them needs explicit casts.
            /// </summary>
            [DisplayName("折扣")]
            public double discount_percent { get; set; }
            [DisplayName("税%")]
            public float tax_percent { get; set; }
            /// <summary>
            /// Every new item starts with 10.
            /// </summary>
            public int? tax_apply { get; set; } = 10;
        }
  
        public class PeruEInvoiceRespone
        {
            private int? errorCodigo;

            /// <summary>
            /// On success this shows invoice_number and public_invoice_link from data; otherwise it
            /// shows the message text. If success is true but data is null, both values print
            /// empty.
            /// </summary>
            public string Descripcion
            {
                get
                {
                    return this.success ? "号码: " + this.data?.invoice_number + Environment.NewLine + "URL: " + this.data?.public_invoice_link : "错误: " + this.ErrorDescripcion;
                }
            }

            public int? ErrorCodigo
            {
                // An explicitly set code wins; otherwise it is 0 for success and 1 for failure.
                // For example, {"success":false} with no code set reads back as 1.
                get => this.errorCodigo ?? (this.success ? 0 : 1);
                set { this.errorCodigo = value; }
            }

            public bool success { get; set; }

            /// <summary>
            /// Bound to the JSON "message" key, so the reply's message fills ErrorDescripcion.
            /// </summary>
            [Newtonsoft.Json.JsonProperty("message")]
            public string ErrorDescripcion { get; set; }
            public Datas data { get; set; }
            /// <summary>
            /// Order record returned by the service. Most fields are strings, and Newtonsoft
            /// converts numeric and boolean JSON tokens into string properties, so ids and amounts
            /// arrive as text. valid_cpe, is_invoice and discount_stock are not nullable, so a JSON
            /// null in any of them makes deserialization throw.
            /// </summary>
            public class Datas
            {
                public string id { get; set; }
                public string created_at { get; set; }
                public string date { get; set; }
                public string date_formatted { get; set; }
                public string invoice_type { get; set; }
                public string invoice_type_name { get; set; }
                public string number { get; set; }
                public string invoice_number { get; set; }
                public string serie { get; set; }
                public string correlative { get; set; }
                public Customer customer { get; set; }
                public AddressList address { get; set; }
                public Items[] items { get; set; }
                public string customer_name { get; set; }
                public string customer_document_type { get; set; }
                public string customer_document_number { get; set; }
                public string customer_document { get; set; }
                public string customer_address { get; set; }
                public string status { get; set; }
                public string status_name { get; set; }
                public string tax_total { get; set; }
                public string total { get; set; }
                public string due_date { get; set; }
                public string currency { get; set; }
                public string currency_symbol { get; set; }
                public string xml_url { get; set; }
                public string pdf_url { get; set; }
                public string pdf_url_show { get; set; }
                public string taxed_operation { get; set; }
                public string unaffected_operation { get; set; }
                public string exonerated_operation { get; set; }
                public string free_operation { get; set; }
                public string total_discount { get; set; }
                public string notes { get; set; }
                public string origin { get; set; }
                public string shipping_address { get; set; }
                public string shipping_location_code { get; set; }
                public string metadata { get; set; }
                public string document_type_name { get; set; }
                public string payment_method { get; set; }
                public string payment_status { get; set; }
                public Bills bill { get; set; }
                public string transporter { get; set; }
                public string shipping_method { get; set; }
                public decimal discount_stock { get; set; }
                public string estimated_delivery { get; set; }
                public string seller_name { get; set; }
                public string ip_address { get; set; }
                public string channel { get; set; }
                public string public_invoice_link { get; set; }
                public string _void { get; set; }
                public string list { get; set; }
                public bool valid_cpe { get; set; }
                public string verified { get; set; }
                public bool is_invoice { get; set; }
                public string related { get; set; }
                public string modificator { get; set; }
                public string modificator_type { get; set; }
                public string modificator_serie { get; set; }
                public string modificator_number { get; set; }
                public string modificator_id { get; set; }
                public int? warehouse_id { get; set; }
                public string promocode { get; set; }
                public string urbaner_init { get; set; }
                public string location { get; set; }
                public string external_id { get; set; }
                public string xml_hash { get; set; }
                /// <summary>
                /// Declared as object, so whatever JSON arrives is kept as a Newtonsoft token or a
                /// primitive value for the caller to inspect.
                /// </summary>
                public object summary { get; set; }
            }
            public class Customer
            {
                public string id { get; set; }
                public string is_company { get; set; }
                public string is_customer { get; set; }
                public string is_provider { get; set; }
                public string document_type { get; set; }
                public string document_number { get; set; }
                public string name { get; set; }
                public string stars { get; set; }
                public string status { get; set; }
                public string country { get; set; }
                public string email { get; set; }
                public string phone { get; set; }
                public string website { get; set; }
                public string image_path { get; set; }
                public string notes { get; set; }
                public string deleted_at { get; set; }
                public string created_at { get; set; }
                public string updated_at { get; set; }
                public string is_active { get; set; }
                public string email_verified_at { get; set; }
                public string attempts { get; set; }
                public string ip_register { get; set; }
                public string origin { get; set; }
                public string pricing_list_id { get; set; }
                public string person_type { get; set; }
                public Addresss[] addresses { get; set; }
            }

            /// <summary>
            /// One stored customer address. lat and lng are strings and must be parsed before any
            /// numeric use.
            /// </summary>
            public class Addresss
            {
                public string id { get; set; }
                public string address { get; set; }
                public string secondary_address { get; set; }
                public string postcode { get; set; }
                public string city { get; set; }
                public string province { get; set; }
                public string state { get; set; }
                public string country { get; set; }
                public string contact_name { get; set; }
                public string phone { get; set; }
                public string email { get; set; }
                public string lat { get; set; }
                public string lng { get; set; }
                public string type { get; set; }
                public string customer_id { get; set; }
                public string created_at { get; set; }
                public string updated_at { get; set; }
                public string location_code { get; set; }
            }

            /// <summary>
            /// Raw JSON tokens, so billing and shipping accept any shape the service sends, whether
            /// object, array or null, without a fixed class.
            /// </summary>
            public class AddressList
            {
                public JToken billing { get; set; }
                public JToken shipping { get; set; }
            }
            /// <summary>
            /// Status record for the order's bill: creation and acceptance times, error, message,
            /// status and a link in cdr_url.
            /// </summary>
            public class Bills
            {
                public string id { get; set; }
                public string created_at { get; set; }
                public string accepted_at { get; set; }
                public string error { get; set; }
                public string message { get; set; }
                public string order_id { get; set; }
                public string cdr_url { get; set; }
                public string status { get; set; }
            }

            /// <summary>
            /// One returned line item. Amounts, percentages and quantities arrive as strings, and
            /// subitems holds untyped values.
            /// </summary>
            public class Items
            {
                public string id { get; set; }
                public string order_id { get; set; }
                public string product_id { get; set; }
                public string code { get; set; }
                public string unity { get; set; }
                public string name { get; set; }
                public string tax_apply_code { get; set; }
                public string qty { get; set; }
                public string unit_amount_cost { get; set; }
                public string has_discount { get; set; }
                public string discount_base { get; set; }
                public string discount_percent { get; set; }
                public string discount_amount { get; set; }
                public string amount_cost { get; set; }
                public string base_amount { get; set; }
                public string tax_percent { get; set; }
                public string tax { get; set; }
                public string tax_total { get; set; }
                public string unit_amount_price { get; set; }
                public string image_url { get; set; }
                public object[] subitems { get; set; }
            }

        }

        /// <summary>
        /// The member names appear in the lookup path exactly as written: dni or ruc.
        /// </summary>
        public enum PeruVerificationType
        {
            dni, ruc
        }

        /// <summary>
        /// Lookup reply. success, cached and status come from JSON. ErrorCodigo has no derived
        /// default here, so it stays 0 unless the JSON or the caller sets it.
        /// </summary>
        public class PeruVerificationDataRespone
        {
            public bool success { get; set; }
            public bool cached { get; set; }
            public PeruVerificationData data { get; set; }

            [Newtonsoft.Json.JsonProperty("message")]
            public string ErrorDescripcion { get; set; }
            public string status { get; set; }
            public int ErrorCodigo { get; set; }
        }
        /// <summary>
        /// Holds fields for both lookup kinds: ruc, name and address fields beside dni and the two
        /// last names. Members absent from a reply stay null.
        /// </summary>
        public class PeruVerificationData
        {
            public string ruc { get; set; }
            public string name { get; set; }
            public string commercial_name { get; set; }
            public string address { get; set; }
            public string region { get; set; }
            public string province { get; set; }
            public string district { get; set; }
            public string status { get; set; }
            public string condition { get; set; }
            public string type { get; set; }
            public string location { get; set; }
            public string dni { get; set; }
            public string mothers_lastname { get; set; }
            public string fathers_lastname { get; set; }
            public string fullname { get; set; }
            public string verification_code { get; set; }
            /// <summary>
            /// Not nullable: if the key is absent this stays DateTime.MinValue, and a JSON null
            /// here makes deserialization throw.
            /// </summary>
            public DateTime updated_at { get; set; }
        }


        /// <summary>
        /// 客户类型
        /// </summary>
        public enum 客户类型
        {
			/// <summary>
			/// The values run implicitly: SIN_RUC is 0, DNI 1 and 外国身份证明 2, then 税号RUC is pinned to
			/// 6 and the rest continue 7, 8, 9 and 10. The Description texts match these numbers
			/// only for SIN_RUC, DNI, 税号RUC and 护照. For 外国身份证明 they give "4" against 2, and for the
			/// last three "A", "B" and "C" against 8, 9 and 10. Inserting a member before 税号RUC
			/// shifts the values of those before the pin.
			/// </summary>
			[Description("0")]
			SIN_RUC,
			[Description("1")]
			DNI,
			[Description("4")]
			外国身份证明,
			[Description("6")]
			税号RUC = 6,
			[Description("7")]
			护照,
			[Description("A")]
			CED_DIPLOMATICA_DE_IDENTIDAD,
			[Description("B")]
			DOC_IDENT_PAIS_RESIDENCIA_NO_D,
			[Description("C")]
			TIN_Tax_Identification_Number,
        }
        /// <summary>
        /// 单据类型
        /// </summary>
		public enum InvoiceType
		{
			/// <summary>
			/// Leading zeros have no effect on C# integer literals, so these values are 1, 3 and 7.
			/// </summary>
			Factura = 01,
			Boleta = 03,
			Nota_de_credito = 07
		}

		/// <summary>
		/// 货币
		/// </summary>
		public enum Moneda
		{
			/// <summary>
			/// ToString, as used by PeruInvoice.currency, returns the member name, so these
			/// Description texts are not sent by that path.
			/// </summary>
			[Description("Soles")]
			PEN,
			[Description("Dolares")]
			USD,
			[Description("Euros")]
			EUR
		}

		/// <summary>
		/// 渠道
		/// </summary>
		public enum Canals
		{
			/// <summary>
			/// Values run 0 to 6 in declared order. channel sends the member name, so renaming a
			/// member changes the JSON.
			/// </summary>
			Local, Telefono, Whatsapp, Rappi, PedidosYa, Cornershop, UberEats
		}


		public enum ModificatorType
        {
            /// <summary>
            /// Explicit values 1 to 10, so reordering members does not change them.
            /// modificator_type is derived from them through IntToD2.
            /// </summary>
            取消=1,
            RUC错误=2,
			更正描述中的错误=3,
			整单折扣=4,   
            每件商品折扣=5,
            整单退单=6,
            按商品退单=7,
  			 Bonificacion = 8,
			减少价格=9,
  		     其他原因=10

        }
    }
}
