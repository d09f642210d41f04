namespace TfhkaPaWebService {
    using System.Runtime.Serialization;

    // Data contracts of the Panama e-invoice web service that Item and the e-invoice models name.

    /// <summary>
    /// Documento electrónico sent to the service (E_Invoice.RequestPanama).
    /// </summary>
    [DataContract(Name="DocumentoElectronico", Namespace="http://schemas.datacontract.org/2004/07/Services.ObjComprobante.v1_0")]
    public class DocumentoElectronico
    {
    }

    /// <summary>
    /// Answer of the service to a sent document.
    /// </summary>
    [DataContract(Name="EnviarResponse", Namespace="http://schemas.datacontract.org/2004/07/Services.Response")]
    public class EnviarResponse
    {
        [DataMember]
        public string codigo { get; set; }

        [DataMember]
        public string qr { get; set; }
    }

    [DataContract(Name="listaItemOTI", Namespace="http://schemas.datacontract.org/2004/07/Services.ObjComprobante.v1_0")]
    public class listaItemOTI
    {
    }

    [DataContract(Name="Vehiculo", Namespace="http://schemas.datacontract.org/2004/07/Services.ObjComprobante.v1_0")]
    public class Vehiculo
    {
    }

    [DataContract(Name="medicina", Namespace="http://schemas.datacontract.org/2004/07/Services.ObjComprobante.v1_0")]
    public class medicina
    {
    }

    [DataContract(Name="pedidoComercialItem", Namespace="http://schemas.datacontract.org/2004/07/Services.ObjComprobante.v1_0")]
    public class pedidoComercialItem
    {
    }
}
