using DORVOLIO.Models.Entity;
using FreeSql.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>An order's customer, seller and invoice numbers, as the order lists load them (Include).</summary>
    public partial class OrdersLite
    {
        [Navigate(nameof(CustomerID))]
        public CustomersLite Customers { get; set; }

        [Navigate(nameof(CustomerID))]
        public CustomersLite Customers1 { get; set; }

        [Navigate(nameof(EmployeeID))]
        public Employees Employes1 { get; set; }

        [Navigate(nameof(OrderID), TempPrimary = nameof(InvoiceSerial.OrderID))]
        public InvoiceSerial FacturaSeriels { get; set; }
    }
}

namespace DORVOLIO.Models.Entity
{
    /// <summary>A purchase line's purchase (its status), as the sale sums the product's paid purchases.</summary>
    public partial class PurchaseDetails
    {
        [Navigate(nameof(OrderID), TempPrimary = nameof(Entity.Purchase.OrderID))]
        public Purchase Purchase { get; set; }
    }
}
