/*
 * Names the reasons for a contingency, numbered 1 to 5, with Spanish Description labels. No member
 * is 0, so an unassigned field of this type matches none of them.
 */
using System.ComponentModel;

namespace DORVOLIO.Salvador
{
    public enum enumSalvadorTipoContingencia
    {
        [Description("No disponibilidad de sistema del MH")] NoDisponibilidadSistemaMH = 1,
        [Description("No disponibilidad de sistema del emisor")] NoDisponibilidadSistemaEmisor = 2,
        [Description("Falla en el suministro de servicio de Internet del Emisor")] FallaInternetEmisor = 3,
        [Description("Falla en el suministro de servicio de energía eléctrica del emisor que impida la transmisión de los DTE")] FallaEnergiaEmisor = 4,
        [Description("Otro (deberá digitar un máximo de 500 caracteres explicando el motivo)")] Otro = 5
    }
}
