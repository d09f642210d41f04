using FreeSql.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>A product's codes and sale price, as the sale's transfer to a remote order reads them.</summary>
    [Table(Name = "Products")]
    public partial class ProductsPriceDto
    {
        public string UserCode { get; set; }
        public string BarCode { get; set; }
        public decimal UnitPrice { get; set; }
    }
}
