namespace CashService
{
    /// <summary>
    /// How a sale's change operation ended, handed to CashGloryService.ChangeOperationCompleted with the ticket text.
    /// </summary>
    public enum ChangeOperationResultCode
    {
        SUCCESS,
        CANCEL,
        ALARMA,
        TIMEOUT,
        ERROR
    }
}
