/*
 * Gives the grounds for invalidating a document, numbered 1 to 3, each with a Description label.
 */
using System.ComponentModel;

namespace DORVOLIO.Salvador
{
    public enum enumSalvadorTipoInvalidacion
    {
        [Description("Error en la Información del Documento Tributario Electrónico a invalidar.")] ErrorInformacionDocumento = 1,
        [Description("Rescindir de la operación realizada.")] RescindirOperacion = 2,
        [Description("Otro")] Otro = 3
    }
}
