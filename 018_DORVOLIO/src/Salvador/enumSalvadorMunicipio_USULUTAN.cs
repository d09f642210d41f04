/*
 * Lists the municipalities under USULUTAN as enum members, each with a Description attribute
 * holding its display label. The values run contiguously from 0 to 26, so any int in that range
 * converts to a named member.
 */
using System.ComponentModel;

namespace DORVOLIO.Salvador
{
    public enum enumSalvadorMunicipio_USULUTAN
    { 
        /// <summary>
        /// None is 0, the default for any field of this type, so an unset value still has a member
        /// and the label No especificado.
        /// </summary>
        [Description("No especificado")] None = 0,
        [Description("ALEGRIA")] ALEGRIA = 1,
        [Description("BERLIN")] BERLIN = 2,
        [Description("CALIFORNIA")] CALIFORNIA = 3,
        [Description("CONCEP BATRES")] CONCEP_BATRES = 4,
        [Description("EL TRIUNFO")] EL_TRIUNFO = 5,
        [Description("EREGUAYQUIN")] EREGUAYQUIN = 6,
        [Description("ESTANZUELAS")] ESTANZUELAS = 7,
        [Description("JIQUILISCO")] JIQUILISCO = 8,
        [Description("JUCUAPA")] JUCUAPA = 9,
        [Description("JUCUARAN")] JUCUARAN = 10,
        /// <summary>
        /// Member names are plain ASCII identifiers, so use the Description for the exact label: it
        /// keeps the Ñ here and holds abbreviations such as SN elsewhere.
        /// </summary>
        [Description("MERCEDES UMAÑA")] MERCEDES_UMANA = 11,
        [Description("NUEVA GRANADA")] NUEVA_GRANADA = 12,
        [Description("OZATLAN")] OZATLAN = 13,
        [Description("PTO EL TRIUNFO")] PTO_EL_TRIUNFO = 14,
        [Description("SAN AGUSTIN")] SAN_AGUSTIN = 15,
        [Description("SN BUENAVENTURA")] SN_BUENAVENTURA = 16,
        [Description("SAN DIONISIO")] SAN_DIONISIO = 17,
        [Description("SANTA ELENA")] SANTA_ELENA = 18,
        [Description("SAN FCO JAVIER")] SAN_FCO_JAVIER = 19,
        [Description("SANTA MARIA")] SANTA_MARIA = 20,
        [Description("STGO DE MARIA")] STGO_DE_MARIA = 21,
        [Description("TECAPAN")] TECAPAN = 22,
        [Description("USULUTAN")] USULUTAN = 23,
        [Description("USULUTAN NORTE")] USULUTAN_NORTE = 24,
        [Description("USULUTAN ESTE")] USULUTAN_ESTE = 25,
        [Description("USULUTAN OESTE")] USULUTAN_OESTE = 26
    }

}
