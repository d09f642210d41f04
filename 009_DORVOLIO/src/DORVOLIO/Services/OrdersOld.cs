using DORVOLIO.vb;
using App.Services;
using System;
using System.Data.SqlClient;
using System.Globalization;
using DORVOLIO.Models;
using DORVOLIO.Services;
using Newtonsoft.Json;

namespace DORVOLIO.vb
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

        public OrdersOld(POSLogService log) : this(log, null) { }

        /// <summary>
        /// How many of the product may still go on an invoice under its own name: the quantity bought on
        /// purchases with an invoice number less the quantity sold on sales with one.
        /// </summary>
        public static decimal GetFAuto(int productID)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("SELECT ISNULL((SELECT SUM(d.Quantity) FROM [Purchase Details] d INNER JOIN Purchase p ON p.OrderID = d.OrderID WHERE d.ProductID = @ProductID AND p.FacturaID > 0), 0) - ISNULL((SELECT SUM(d.Quantity) FROM [Order Details] d INNER JOIN Orders o ON o.OrderID = d.OrderID WHERE d.ProductID = @ProductID AND o.FacturaID > 0), 0)", connection))
            {
                command.Parameters.AddWithValue("@ProductID", productID);
                connection.Open();
                return Convert.ToDecimal(command.ExecuteScalar() is object v && v != DBNull.Value ? v : 0, CultureInfo.InvariantCulture);
            }
        }

        /// <summary>
        /// The price of quantity of the product (bar code or user code) by its quantity tiers (量比折扣, the product's
        /// fjson: DiscountRatioN the quantity from which DiscountRatioPriceN applies): the price of the highest tier
        /// reached, else defaultPrice; defaultPrice at once when no product sells by tiers (discountRatio false).
        /// </summary>
        public static decimal CalcDiscountRatio(string barCode, decimal quantity, decimal price, bool discountRatio, decimal defaultPrice)
        {
            if (!discountRatio) return defaultPrice;
            string fjson;
            ProductsJson2 ratio;
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("SELECT TOP 1 fjson FROM Products WHERE BarCode = @Code OR UserCode = @Code ORDER BY CASE WHEN BarCode = @Code THEN 0 ELSE 1 END", connection))
            {
                command.Parameters.AddWithValue("@Code", barCode ?? "");
                connection.Open();
                fjson = Convert.ToString(command.ExecuteScalar(), CultureInfo.InvariantCulture);
            }
            try { ratio = string.IsNullOrWhiteSpace(fjson) ? null : JsonConvert.DeserializeObject<ProductsJson2>(fjson); }
            catch (JsonException) { ratio = null; }
            if (ratio == null || !ratio.DiscountRatioOn) return defaultPrice;
            var tiers = new[] {
                (ratio.DiscountRatio2, ratio.DiscountRatioPrice2), (ratio.DiscountRatio3, ratio.DiscountRatioPrice3),
                (ratio.DiscountRatio4, ratio.DiscountRatioPrice4), (ratio.DiscountRatio5, ratio.DiscountRatioPrice5),
                (ratio.DiscountRatio6, ratio.DiscountRatioPrice6), (ratio.DiscountRatio7, ratio.DiscountRatioPrice7),
                (ratio.DiscountRatio8, ratio.DiscountRatioPrice8) };
            decimal reached = 0, result = defaultPrice;
            foreach (var (from, tierPrice) in tiers)
                if (from > 0 && tierPrice > 0 && quantity >= from && from > reached) { reached = from; result = tierPrice; }
            return result;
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
            using (var command = new SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, Discount, Quantity) SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, Tax, PricePurchase, @UnitPrice, @Discount, @Quantity FROM Products WHERE BarCode = @BarCode", connection))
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
        /// code, quantity of it, at unitPrice (the product's own price when empty) less discount (per cent),
        /// with the product's tax rate and purchase price.
        /// The other arguments are taken as the callers pass them and not used here.
        /// </summary>
        public static void SaveDetailsII(string orderID, string code, int quantity, double a4, double a5, double a6, bool b7,
            string unitPrice, string s9, string discount, string s11, string s12, string s13, bool b14, bool b15, bool b16,
            string s17, string s18, string s19)
        {
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, Discount, Quantity) SELECT TOP 1 @OrderID, ProductID, BarCode, UserCode, ProductName, Tax, PricePurchase, ISNULL(@UnitPrice, UnitPrice), @Discount, @Quantity FROM Products WHERE BarCode = @Code OR UserCode = @Code ORDER BY CASE WHEN BarCode = @Code THEN 0 ELSE 1 END", connection))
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
