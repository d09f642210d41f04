namespace TfhkaPaWebService {
    using System.Runtime.Serialization;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "2.1.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Item", Namespace="http://schemas.datacontract.org/2004/07/Services.ObjComprobante.v1_0")]
    public class Item
    {
        
        private string _codigoCPBSAbrev;

        /// <summary>
        /// Descripción del bien o servicios, obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string descripcion { get; set; }

        /// <summary>
        /// Código del producto
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order=1)]
        public string codigo { get; set; }
        
        /// <summary>
        /// Unidad de medida, no obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 2)]
        public string unidadMedida { get; set; } = "und";
        
        /// <summary>
        /// Cantidad del bien o servicio, obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order=3)]
        public string cantidad { get; set; }
        
        /// <summary>
        /// Fecha de fabricacion,  no obligatorio YYYY-MM-DD
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 4)]
        public string fechaFabricacion { get; set; }
        
        /// <summary>
        /// Fecha de caducidad,  no obligatorio YYYY-MM-DD
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 5)]
        public string fechaCaducidad { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute(Order = 6)]
        public string codigoCPBSAbrev {
            get => _codigoCPBSAbrev ?? (string.IsNullOrEmpty(codigoCPBS) || codigoCPBS.Length < 2 ? "" : codigoCPBS.Substring(0, 2));
            set => _codigoCPBSAbrev = value;
        }
        
        /// <summary>
        /// Código de productos y servicios para contribuyentes del sistema de consumo (SP) 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 7)]
        public string codigoCPBS { get; set; }
        
        /// <summary>
        /// Unidad de medida para contribuyentes del sistema de consumo (SP) 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 8)]
        public string unidadMedidaCPBS { get; set; } = "";

        /// <summary>
        /// Información de interés del item, obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 9)]
        public string infoItem { get; set; }
        
        /// <summary>
        /// Precio unitario al consumidor, obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 10)]
        public string precioUnitario { get; set; }
        
        /// <summary>
        /// Precio unitario con descuento, obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 11)]
        public string precioUnitarioDescuento { get; set; } = "0.00";
        
        /// <summary>
        /// Precio item (Precio unitario * cantidad), obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 12)]
        public string precioItem { get; set; }
        
        /// <summary>
        /// Precio acarreo 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 13)]
        public string precioAcarreo {get;set;} = "0.00";
        
        /// <summary>
        /// Precio seguro 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 14)]
        public string precioSeguro {get;set;} = "0.00";
        
        /// <summary>
        /// (Precio item - monto descuento + acarreo + seguro)
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 15)]
        public string valorTotal { get; set; }
        
        /// <summary>
        /// Código global de trazabilidad del item, no obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 16)]
        public string codigoGTIN { get; set; } = "0";
        
        /// <summary>
        /// cantidad global de trazabilidad de venta por item, no obligatorio 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 17)]
        public string cantGTINCom { get; set; } = "0.00";
        
        /// <summary>
        /// Código global de trazabilidad para inventarios 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 18)]
        public string codigoGTINInv { get; set; } = "0";
        
        /// <summary>
        /// cantidad global de trazabilidad para la venta 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 19)]
        public string cantGTINComInv { get; set; } = "0.00";
        
        /// <summary>
        /// Código de tasa del ITBMS 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 20)]
        public string tasaITBMS { get; set; } = "01";
        
        /// <summary>
        /// Valor de ITBMS del ítem
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 21)]
        public string valorITBMS { get; set; }
        
        /// <summary>
        /// Tasa de selectivo de consumo 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 22)]
        public string tasaISC { get; set; } = "0.00";
        
        /// <summary>
        /// Monto de selectivo de consumo 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order = 23)]
        public string valorISC { get; set; } = "0.00";
        
        /// <summary>
        /// Campos específicos para industrias de rubro especial 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order=24)]
        public listaItemOTI listaItemOTI {get;set;}
        
        /// <summary>
        /// Campos específicos para los industrias de rubro de vehículos
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order=25)]
        public Vehiculo vehiculo { get; set; }
        
        /// <summary>
        /// Campos específicos para la industria de rubro de medicina 
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order=26)]
        public medicina medicina {get;set;}
        
        /// <summary>
        /// Campos específicos para el sector público
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute(Order=27)]
        public pedidoComercialItem pedidoComercialItem {get;set;}
    }
}
