namespace DORVOLIO.Models
{
    /// <summary>A ticket print job as ClassPrintTicket.printIt describes it: which order, its invoice text, and whether it prints.</summary>
    public class PrintTicketJson
    {
        public string prnOrderID { get; set; }
        public string ShipType { get; set; }
        public string PaymentType { get; set; }
        public string Remark { get; set; }
        public string InvoiceInfo { get; set; }
        public bool PrintEnable { get; set; }
    }
}
