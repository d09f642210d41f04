namespace DORVOLIO.Models.Dto
{
    /// <summary>A line sent to make a sales order ("Messenger生成销售单"): the product's barcode and the quantity.</summary>
    public class DirectDto
    {
        public string BarCode { get; set; }
        public decimal Quantity { get; set; }
    }
}
