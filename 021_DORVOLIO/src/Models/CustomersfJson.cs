namespace DORVOLIO.Models
{
    /// <summary>
    /// The JSON kept in the fjson column of Customers: the customer's group (miniApp for the mini-program's
    /// customers) and discount group (DG, read back by dbo.fn_parsejson(Customers.fjson, N'DG')).
    /// </summary>
    public class CustomersfJson
    {
        public string Group { get; set; }
        public int DG { get; set; }
    }
}
