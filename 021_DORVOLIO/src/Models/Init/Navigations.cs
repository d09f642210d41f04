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

        /// <summary>The sale's two discounts on top (FormOrderDiscountPlus).</summary>
        [Navigate(nameof(OrderID), TempPrimary = nameof(OrderDiscount.OrderID))]
        public OrderDiscount OrderDiscounts { get; set; }
    }
}
