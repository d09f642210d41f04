/*
 * Maps an e-invoicing reply made of a success flag, a message read from the JSON "message" key,
 * and a send response. Descripcion shows the QR and response code from that response on success,
 * or the error text on failure.
 */
using System.ComponentModel.DataAnnotations;
using System.Runtime.ConstrainedExecution;

namespace DORVOLIO.TicketBAI
{
    public class PanamaModels
    {
        public PanamaModels()
        {

        }
        public class PanamaEInvoiceRespone
        {
            private int? errorCodigo;
            public string Descripcion
            {
                get
                {
                    return this.success ? $"QR: {this.data?.qr} , 响应代码{this.data?.codigo}" : "错误: " + this.ErrorDescripcion;
                }
            }

            public int? ErrorCodigo
            {
                // An explicitly set code wins; otherwise 0 means success and 1 means failure.
                get => this.errorCodigo ?? (this.success ? 0 : 1);
                set { this.errorCodigo = value; }
            }

            public bool success { get; set; }

            [Newtonsoft.Json.JsonProperty("message")]
            public string ErrorDescripcion { get; set; }
            public TfhkaPaWebService.EnviarResponse data { get; set; }


        }
    }
}
