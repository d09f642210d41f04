using System;
using System.Data.SqlClient;

namespace DORVOLIO
{
    /// <summary>
    /// SQL helpers of the report and product services, on the database of 数据连接.
    /// </summary>
    public static class MsSQL
    {
        public static string ConnectionString { get; set; } = App.Services.数据连接.ConnectionString;

        /// <summary>
        /// The query as the server runs it (JSON_VALUE is the server's own).
        /// </summary>
        public static string AdvJSON(string sql) => sql;

        /// <summary>
        /// " and (…)" matching the text on bar code, user code or product name.
        /// </summary>
        public static string 查询商品Where(string 查询文字, int 类别 = 0, bool 精确 = false)
        {
            var t = (查询文字 ?? "").Replace("'", "''");
            var where = 精确
                ? $" and (Products.BarCode = N'{t}' or Products.UserCode = N'{t}' or Products.ProductName = N'{t}')"
                : $" and (Products.BarCode = N'{t}' or Products.UserCode like N'{t}%' or Products.ProductName like N'%{t}%')";
            return 类别 > 0 ? where + $" and Products.CategoryID = {类别}" : where;
        }

        /// <summary>
        /// Runs the SQL and gives the first value as text ("" when none); with 抛出 an error is thrown, else it is logged.
        /// </summary>
        public static string SQL_quiry1(string sql, bool 抛出 = false)
        {
            try
            {
                using (var connection = new SqlConnection(ConnectionString))
                using (var command = new SqlCommand(sql, connection))
                {
                    connection.Open();
                    var value = command.ExecuteScalar();
                    return value == null || value == DBNull.Value ? "" : value.ToString();
                }
            }
            catch (Exception ex)
            {
                DebugLog.Log(ex.Message, "SQL");
                if (抛出) throw;
                return "";
            }
        }
    }
}
