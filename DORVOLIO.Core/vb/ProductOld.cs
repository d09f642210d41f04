using System;
using System.Data.SqlClient;
using System.Globalization;

namespace DORVOLIO.vb
{
    /// <summary>The product helpers of the purchase entry and the sync: the update log and the purchase totals.</summary>
    public static class ProductOld
    {
        /// <summary>
        /// Writes the product's line in ProductUpdateLog (its code, name, price and the time, yyyyMMddHHmmssfff), which
        /// the sync and FormProductUpdateLog read. isNew tells an added product from a changed one; the log keeps both
        /// the same way.
        /// </summary>
        public static void ProductUpLog(object productID, bool isNew)
        {
            if (!int.TryParse(Convert.ToString(productID, CultureInfo.InvariantCulture), out var id)) return;
            using (var connection = new SqlConnection(MsSQL.ConnectionString))
            using (var command = new SqlCommand("INSERT INTO ProductUpdateLog (ProductID, UpdateTimeStamp, BarCode, ProductName, UnitPrice) SELECT ProductID, @Stamp, BarCode, ProductName, UnitPrice FROM Products WHERE ProductID = @ProductID", connection))
            {
                command.Parameters.AddWithValue("@Stamp", DateTime.Now.ToString("yyyyMMddHHmmssfff", CultureInfo.InvariantCulture));
                command.Parameters.AddWithValue("@ProductID", id);
                connection.Open();
                command.ExecuteNonQuery();
            }
        }

        /// <summary>The product's name on the product server (RemotePServer, a connection string): "NO" when it has none, "ERR" when the server fails.</summary>
        public static string RemoteLoadP_name(object code, string server) => RemoteLoad(code, server, "ProductName");

        /// <summary>The product's sale price on the product server: "NO" when it has none, "ERR" when the server fails.</summary>
        public static string RemoteLoadP_price(object code, string server) => RemoteLoad(code, server, "UnitPrice");

        private static string RemoteLoad(object code, string server, string column)
        {
            if (string.IsNullOrEmpty(server)) return "NO";
            try
            {
                using (var connection = new SqlConnection(server))
                using (var command = new SqlCommand("SELECT TOP 1 " + column + " FROM Products WHERE BarCode = @Code OR UserCode = @Code", connection))
                {
                    command.Parameters.AddWithValue("@Code", Convert.ToString(code, CultureInfo.InvariantCulture) ?? "");
                    connection.Open();
                    var value = command.ExecuteScalar();
                    return value == null || value == DBNull.Value ? "NO" : Convert.ToString(value, CultureInfo.CurrentCulture);
                }
            }
            catch (Exception)
            {
                return "ERR";
            }
        }

        /// <summary>The query of the units of the product bought in all purchases (for SQL_quiry1).</summary>
        public static string PurchaseQuantityTotal(object productID) =>
            "SELECT SUM(Quantity) FROM [Purchase Details] WHERE ProductID = " + Convert.ToInt32(productID, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture);
    }
}
