using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// The product columns that the purchase entry (027's FormPurchaseDirect) copies into a new product: the other languages' names and the package size and weight (the columns of the Products table, DORVOLIO.Models.Entity.Products).
    /// </summary>
    public partial class ProductsLite
    {
        [JsonProperty] public string Leng3ProductName { get; set; }
        [JsonProperty] public string Leng4ProductName { get; set; }
        [JsonProperty] public string Leng5ProductName { get; set; }
        [JsonProperty] public double? length { get; set; }
        [JsonProperty] public double? width { get; set; }
        [JsonProperty] public double? height { get; set; }
        [JsonProperty] public double? weight { get; set; }
        // No longer sold: the sale's invoice gives such a product the generic name (NOFACTURANAME).
        [JsonProperty] public bool? Discontinued { get; set; }

        // A pasted or imported product's other values (the price comparison's paste): not columns of Products.
        [Column(IsIgnore = true)] public double? Quantity { get; set; }
        [Column(IsIgnore = true)] public string CategoryName { get; set; }
        [Column(IsIgnore = true)] public string CategoryName2 { get; set; }
        [Column(IsIgnore = true)] public string CompanyName { get; set; }
        [Column(IsIgnore = true)] public string StockName { get; set; }
    }

    /// <summary>A product's stock to set: the price comparison sends the quantities of the pasted products by barcode.</summary>
    public class ProductsDtoQty
    {
        public int ProductID { get; set; }
        public string BarCode { get; set; }
        public double? UnitsInStock { get; set; }
    }

    /// <summary>A product in the product list (FormProduct).</summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsList : ProductsLite
    {
    }

    /// <summary>A product in the purchase form's product search (FormPurchase).</summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsPurchase : ProductsLite
    {
    }

    /// <summary>
    /// A product of the price comparison, sent to the purchase entry: the prices found elsewhere (…Att) beside the
    /// product's own, and the quantity to buy.
    /// </summary>
    [Table(Name = "Products", DisableSyncStructure = true)]
    public class ProductsComparison : ProductsLite
    {
        [JsonProperty] public decimal? PricePurchaseAtt { get; set; }
        [JsonProperty] public decimal? UnitPriceAtt { get; set; }
    }

    /// <summary>A line of a sale as the A4 invoice prints it.</summary>
    [Table(Name = "Order Details", DisableSyncStructure = true)]
    public class OrderDetailsTicketDto : OrderDetailsLite
    {
    }

    /// <summary>A line of a sale in the order list's detail grid (FormOrdersList).</summary>
    [Table(Name = "Order Details", DisableSyncStructure = true)]
    public class OrderListDetailsDto : OrderDetailsLite
    {
    }
}
