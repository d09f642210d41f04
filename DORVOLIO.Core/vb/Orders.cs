using System;
using System.Data.SqlClient;
using System.Diagnostics;

namespace DORVOLIO.vb
{
    /// <summary>Order helpers shared by 020 and 027.</summary>
    public static class Orders
    {
        /// <summary>
        /// Adds a line to the order's log (table Sys_log_All: OrderID, the text in Employye, the
        /// amount in SubTotal, the time in OrderDate) on the given connection, "" for
        /// MsSQL.ConnectionString. A failure is only traced: logging never stops the job.
        /// </summary>
        public static void Set_log_sale_local(object OrderID, string 内容, decimal 金额, string connectionString)
        {
            try
            {
                using (var con = new SqlConnection(string.IsNullOrEmpty(connectionString) ? MsSQL.ConnectionString : connectionString))
                using (var cmd = new SqlCommand("INSERT INTO Sys_log_All (OrderID, Employye, SubTotal, OrderDate) VALUES (@id, @text, @total, GETDATE())", con))
                {
                    cmd.Parameters.AddWithValue("@id", Convert.ToInt32(OrderID));
                    cmd.Parameters.AddWithValue("@text", (object)内容 ?? "");
                    cmd.Parameters.AddWithValue("@total", 金额);
                    con.Open();
                    cmd.ExecuteNonQuery();
                }
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"Set_log_sale_local {OrderID} {ex.Message}");
            }
        }

        /// <summary>
        /// A line of an imported order, in the older form of OrdersOld.SaveDetailsII that FormCus01Main calls
        /// (FormCusU8Main, its newer version, calls OrdersOld's with the five last arguments empty); the test sale (客制化功能) calls it too.
        /// </summary>
        public static void SaveDetailsII(string orderID, string code, int quantity, double a4, double a5, double a6, bool b7,
            string unitPrice, string s9, string discount, string s11, string s12, string s13, bool b14) =>
            OrdersOld.SaveDetailsII(orderID, code, quantity, a4, a5, a6, b7, unitPrice, s9, discount, s11, s12, s13, b14, false, false, "", "", "");
    }
}
