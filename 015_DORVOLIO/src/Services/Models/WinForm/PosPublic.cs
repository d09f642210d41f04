namespace DORVOLIO.Services.Models.WinForm
{
    /// <summary>
    /// Shared values of the point of sale handed to the ticket printing code (TicketOptions.pubs).
    /// </summary>
    public class PosPublic
    {
    }
}
