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

        /// <summary>
        /// Adds a line to the order, as the import screens call it: the product whose bar code or user code is
        /// code, quantity of it, at unitPrice (the product's own price when empty) less discount (per cent).
        /// The other arguments are taken as the callers pass them and not used here.
        /// </summary>
        public static void SaveDetailsII(string orderID, string code, int quantity, double a4, double a5, double a6, bool b7,
            string unitPrice, string s9, string discount, string s11, string s12, string s13, bool b14, bool b15, bool b16,
            string s17, string s18, string s19)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, Discount, Quantity) SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, ISNULL(@UnitPrice, UnitPrice), @Discount, @Quantity FROM Products WHERE BarCode = @Code OR UserCode = @Code ORDER BY CASE WHEN BarCode = @Code THEN 0 ELSE 1 END", connection))
            {
                command.Parameters.AddWithValue("@OrderID", int.Parse(orderID, CultureInfo.InvariantCulture));
                command.Parameters.AddWithValue("@UnitPrice", double.TryParse(unitPrice, NumberStyles.Float, CultureInfo.CurrentCulture, out var p) ? (object)p : DBNull.Value);
                command.Parameters.AddWithValue("@Discount", double.TryParse(discount, NumberStyles.Float, CultureInfo.InvariantCulture, out var d) ? d : 0);
                command.Parameters.AddWithValue("@Quantity", quantity);
                command.Parameters.AddWithValue("@Code", code ?? "");
                connection.Open();
                if (command.ExecuteNonQuery() == 0) throw new ArgumentException("No product " + code);
            }
        }
    }
}
