/*
 * Identifies receiver document kinds by explicit, non-sequential codes. The declaration order
 * differs from the numeric order, and 0 is unnamed.
 */
using System.ComponentModel;

namespace DORVOLIO.Salvador
{
    public enum enumSalvadorTipoDocumentoReceptor
    {
        [Description("NIT")] NIT = 36,
        [Description("DUI")] DUI = 13,
        [Description("Otro")] Otro = 37,
        [Description("Pasaporte")] Pasaporte = 3,
        [Description("Carnet de Residente")] CarnetDeResidente = 2
    }
}
