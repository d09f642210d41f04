using System.Collections.Generic;
using System.ComponentModel;

namespace DORVOLIO.Salvador
{
    /// <summary>
    /// Login of POST WS/authenticate.
    /// </summary>
    public class AuthenticateRequest
    {
        public string Username { get; set; }
        public string password { get; set; }
    }

    /// <summary>
    /// Answer of WS/authenticate.
    /// </summary>
    public class AuthenticateResponse
    {
        public string token { get; set; }
    }

    /// <summary>
    /// Answer of the gateway to a sent, queried or voided DTE.
    /// </summary>
    public class AltaFacturaResponse
    {
        public string estado { get; set; }
        public string codigoGeneracion { get; set; }
        public string selloRecibido { get; set; }
        public string fhProcesamiento { get; set; }
        public List<string> observaciones { get; set; }
    }

    /// <summary>
    /// Body of POST datos/Consultar/DTE.
    /// </summary>
    public class ConsultarRequest
    {
        public ConsultarRequest(string codigoGeneracion)
        {
            this.codigoGeneracion = codigoGeneracion;
        }

        public string codigoGeneracion { get; set; }
    }

    /// <summary>
    /// Body of POST datos/insertar/anulacionMH.
    /// </summary>
    public class DteInvalidacionRequest
    {
        public IdentificacionInvalidacion identificacion { get; set; }
        public AltaFacturaRequest.Emisor emisor { get; set; }
        public DocumentoInvalidacion documento { get; set; }
        public MotivoInvalidacion motivo { get; set; }
    }

    public class IdentificacionInvalidacion
    {
        public int version { get; set; }
        public string ambiente { get; set; }
    }

    /// <summary>
    /// The DTE being voided.
    /// </summary>
    public class DocumentoInvalidacion
    {
        public string tipoDte { get; set; }
        public string codigoGeneracion { get; set; }
        public string selloRecibido { get; set; }
        public string numeroControl { get; set; }
        public string fecEmi { get; set; }
    }

    /// <summary>
    /// Why a DTE is voided.
    /// </summary>
    public class MotivoInvalidacion
    {
    }

    /// <summary>
    /// A document that a credit or debit note refers to.
    /// </summary>
    public class Documentorelacionado
    {
        public string tipoDocumento { get; set; }
        public int tipoGeneracion { get; set; }
        public string numeroDocumento { get; set; }
        public string fechaEmision { get; set; }
    }

    /// <summary>
    /// Extra details of the issuer on a DTE.
    /// </summary>
    public class Extension
    {
    }

    /// <summary>
    /// Kind of tax (code of the catalogue: below 160 two digits, else hex).
    /// </summary>
    public enum enumSalvadorTributo
    {
        [Description("Impuesto al Valor Agregado 13%")]
        IVA_13 = 20,
    }

    /// <summary>
    /// 操作模型: 1 previo, 2 diferido.
    /// </summary>
    public enum enumTipoModelo
    {
        Previo = 1,
        Diferido = 2,
    }

    /// <summary>
    /// 操作类型: 1 normal, 2 contingencia.
    /// </summary>
    public enum enumTipoOperacion
    {
        Normal = 1,
        Contingencia = 2,
    }
}

// Imported by SalvadorUltis; the Salvador models stand in DORVOLIO.Salvador.
namespace DORVOLIO.TicketBAI.SalvadorModels { }
