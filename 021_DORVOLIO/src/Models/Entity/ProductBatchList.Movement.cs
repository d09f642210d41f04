using System;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// A movement of a product's batch (007 Form批次历史查询): bought from a supplier (SupplierID) or sold to a customer
    /// (CustomerID) on an order, by an employee; the product's barcode and the batch code as entered.
    /// </summary>
    public partial class ProductBatchList
    {
        [JsonProperty] public int? ProductID { get; set; }
        [JsonProperty] public string BarCode { get; set; }
        [JsonProperty] public string BatchCode { get; set; }
        [JsonProperty] public decimal Quantity { get; set; }
        [JsonProperty] public int? OrderID { get; set; }
        [JsonProperty] public int? CustomerID { get; set; }
        [JsonProperty] public int? SupplierID { get; set; }
        [JsonProperty] public int? EmployeeID { get; set; }
        [JsonProperty] public DateTime? AddDate { get; set; } = DateTime.Now;

        [Navigate(nameof(ProductID))] public ProductsNamePrice ProductsNamePrices { get; set; }
        [Navigate(nameof(CustomerID))] public CustomersLite CustomersNameOnlys { get; set; }
        [Navigate(nameof(SupplierID))] public Suppliers SuppliersNameOnlys { get; set; }
        [Column(IsIgnore = true)] public ConfigNameOnly ConfigNameOnlys { get; set; }

        [Column(IsIgnore = true)] public string ProductName => ProductsNamePrices?.ProductName;
        [Column(IsIgnore = true)] public string CustomersName => CustomersNameOnlys?.CompanyName;
        [Column(IsIgnore = true)] public string SuppliersName => SuppliersNameOnlys?.CompanyName;
    }
}
