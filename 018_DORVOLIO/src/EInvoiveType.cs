/*
 * Lists the electronic invoicing systems, one per country or tax regime, that the program can
 * target.
 */
namespace DORVOLIO
{
    public enum EInvoiveType
    {
        TicketBAI,
        Guatemala,
        Ecuador,
        Panama,
        Peru,
        /// <summary>
        /// 电子发票系统
        /// </summary>
        Salvador,
        Italia,
        Portugal,
        Verifac,


    }
}
