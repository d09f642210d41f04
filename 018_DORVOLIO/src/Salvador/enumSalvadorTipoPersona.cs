/*
 * Distinguishes natural from juridical persons. No member is 0.
 */
using System.ComponentModel;
namespace DORVOLIO.Salvador
{
    public enum enumSalvadorTipoPersona
    {
        [Description("Persona Natural")] Natural = 1,
        [Description("Persona Jurídica")] Juridica = 2
    }

}
