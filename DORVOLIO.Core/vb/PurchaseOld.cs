using System;
using System.Data.SqlClient;
using DORVOLIO.Services;

namespace DORVOLIO.vb
{
    /// <summary>
    /// Purchases of the import screens (FormAppSqlite, FormSageMain), the twin of OrdersOld: a new
    /// purchase and its lines, on MsSQL.ConnectionString.
    /// </summary>
    public class PurchaseOld
    {
        private readonly POSLogService log;

        public PurchaseOld(POSLogService log)
        {
            this.log = log;
        }

        /// <summary>
        /// Adds a purchase dated now, of the supplier (the first when empty), by the employee, with
        /// remark (the import's batch) and status, and gives its OrderID.
        /// </summary>
        public int NewPucharse(string supplierID, int employeeID, string remark, string status, object attach)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO Purchase (SupplierID, EmployeeID, OrderDate, OrderTime, Status, Remark) VALUES (@SupplierID, @EmployeeID, @Now, @Now, @Status, @Remark); SELECT CAST(SCOPE_IDENTITY() AS int);", connection))
            {
                command.Parameters.AddWithValue("@SupplierID", string.IsNullOrEmpty(supplierID) ? (object)1 : supplierID);
                command.Parameters.AddWithValue("@EmployeeID", employeeID);
                command.Parameters.AddWithValue("@Now", DateTime.Now);
                command.Parameters.AddWithValue("@Status", status ?? "");
                command.Parameters.AddWithValue("@Remark", remark ?? "");
                connection.Open();
                return (int)command.ExecuteScalar();
            }
        }

        /// <summary>
        /// Adds to the purchase quantity of the product whose bar code, user code or name is code, at
        /// unitPrice; the two amounts and discount are taken as the callers pass them (0, 0, "") and
        /// not used here. Throws when no product has that code, so the caller counts the line as failed.
        /// </summary>
        public void SavePucharseDetails(int orderID, string code, int quantity, double a4, double a5, decimal unitPrice, string discount)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO [Purchase Details] (OrderID, ProductID, UserCode, BarCode, ProductName, UnitPrice, Quantity, Tax, PriceSale) SELECT TOP 1 @OrderID, ProductID, UserCode, BarCode, ProductName, @UnitPrice, @Quantity, Tax, UnitPrice FROM Products WHERE BarCode = @Code OR UserCode = @Code OR ProductName = @Code ORDER BY CASE WHEN BarCode = @Code THEN 0 WHEN UserCode = @Code THEN 1 ELSE 2 END", connection))
            {
                command.Parameters.AddWithValue("@OrderID", orderID);
                command.Parameters.AddWithValue("@UnitPrice", unitPrice);
                command.Parameters.AddWithValue("@Quantity", quantity);
                command.Parameters.AddWithValue("@Code", code ?? "");
                connection.Open();
                if (command.ExecuteNonQuery() == 0) throw new ArgumentException("No product " + code);
            }
        }
    }
}
