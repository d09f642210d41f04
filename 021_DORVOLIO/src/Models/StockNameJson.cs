namespace DORVOLIO.Models
{
    /// <summary>The store (StockName row) a product line goes to, kept as JSON in the line's fjson column.</summary>
    public class StockNameJson
    {
        public int StockID { get; set; }
        public string StockName { get; set; }
    }
}
