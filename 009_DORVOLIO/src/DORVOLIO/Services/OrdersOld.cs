using DORVOLIO.vb;
using App.Services;
using System;
using System.Data.SqlClient;
using System.Globalization;

namespace DORVOLIO.Services
{
    /// <summary>
    /// Orders of the sales services: a new order and its lines, on MsSQL.ConnectionString.
    /// </summary>
    public class OrdersOld
    {
        private readonly POSLogService log;
        private readonly 报表 reports;

        public OrdersOld(POSLogService log, 报表 reports)
        {
            this.log = log;
            this.reports = reports;
        }

        /// <summary>
        /// Adds an order dated now and gives its OrderID.
        /// </summary>
        public int NewOrder(string customerID, string status, string employeeID, string remark)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO Orders (CustomerID, EmployeeID, OrderDate, Status, Remark) VALUES (@CustomerID, @EmployeeID, @OrderDate, @Status, @Remark); SELECT CAST(SCOPE_IDENTITY() AS int);", connection))
            {
                command.Parameters.AddWithValue("@CustomerID", customerID ?? "");
                command.Parameters.AddWithValue("@EmployeeID", employeeID ?? "");
                command.Parameters.AddWithValue("@OrderDate", DateTime.Now);
                command.Parameters.AddWithValue("@Status", status ?? "");
                command.Parameters.AddWithValue("@Remark", remark ?? "");
                connection.Open();
                var id = (int)command.ExecuteScalar();
                log?.sale(id, status);
                return id;
            }
        }

        /// <summary>
        /// Adds a line of the product with this bar code to the order.
        /// </summary>
        public static void SaveDetailsII(string orderID, string barCode, int quantity, double unitPrice, string discount)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, Discount, Quantity) SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, @UnitPrice, @Discount, @Quantity FROM Products WHERE BarCode = @BarCode", connection))
            {
                command.Parameters.AddWithValue("@OrderID", int.Parse(orderID, CultureInfo.InvariantCulture));
                command.Parameters.AddWithValue("@UnitPrice", unitPrice);
                command.Parameters.AddWithValue("@Discount", double.TryParse(discount, NumberStyles.Float, CultureInfo.InvariantCulture, out var d) ? d : 0);
                command.Parameters.AddWithValue("@Quantity", quantity);
                command.Parameters.AddWithValue("@BarCode", barCode ?? "");
                connection.Open();
                command.ExecuteNonQuery();
            }
        }
    }
}
