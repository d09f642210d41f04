using System;
using System.Data;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Newtonsoft.Json;

namespace DORVOLIO.vb
{
    /// <summary>
    /// The program's SQL Server helper: plain queries, the TransString settings table and the
    /// fjson column of Orders. Called from 016, 020, 027 (Visual Basic) and 009 (C#).
    /// </summary>
    public static class MsSQL
    {
        /// <summary>The connection every helper here opens; the program sets it at its start.</summary>
        public static string ConnectionString = "";

        /// <summary>1 when the server has JSON_VALUE, 0 when not, -1 until asked.</summary>
        public static int isAdvJSON = -1;

        /// <summary>
        /// Runs one statement and returns the first field of the first row as text ("" for
        /// NULL or no row); a statement that reads no rows returns the rows it changed, or "" when 读取 is set.
        /// An error returns "", and is shown when 显示错误 is set.
        /// </summary>
        public static string SQL_quiry1(string sql, bool 读取 = false, bool 显示错误 = false)
        {
            try
            {
                using (var con = new SqlConnection(ConnectionString))
                using (var cmd = new SqlCommand(sql, con))
                {
                    con.Open();
                    using (var rd = cmd.ExecuteReader())
                    {
                        if (rd.FieldCount > 0)
                            return rd.Read() && !rd.IsDBNull(0) ? Convert.ToString(rd.GetValue(0)) : "";
                        rd.Close();
                        return 读取 ? "" : rd.RecordsAffected.ToString();
                    }
                }
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"SQL_quiry1 {ex.Message} : {sql}");
                if (显示错误) MessageBox.Show(ex.Message, "SQL");
                return "";
            }
        }

        /// <summary>The rows of a query, or Nothing when it fails.</summary>
        public static DataTable GetData(string sql, bool 显示错误 = false)
        {
            var ds = GetDataSet(sql, "", null, 显示错误);
            return ds == null || ds.Tables.Count == 0 ? null : ds.Tables[0];
        }

        /// <summary>
        /// Fills a DataSet from a query on the given connection ("" for ConnectionString);
        /// returns Nothing when it fails.
        /// </summary>
        public static DataSet GetDataSet(string sql, string connectionString, SqlParameter[] parameters, bool 显示错误 = false)
        {
            try
            {
                using (var con = new SqlConnection(string.IsNullOrEmpty(connectionString) ? ConnectionString : connectionString))
                using (var da = new SqlDataAdapter(sql, con))
                {
                    if (parameters != null) da.SelectCommand.Parameters.AddRange(parameters);
                    var ds = new DataSet();
                    da.Fill(ds);
                    return ds;
                }
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"GetDataSet {ex.Message} : {sql}");
                if (显示错误) MessageBox.Show(ex.Message, "SQL");
                return null;
            }
        }

        private static object Scalar(string sql, params SqlParameter[] parameters)
        {
            using (var con = new SqlConnection(ConnectionString))
            using (var cmd = new SqlCommand(sql, con))
            {
                cmd.Parameters.AddRange(parameters);
                con.Open();
                return cmd.ExecuteScalar();
            }
        }

        /// <summary>String2 of the row of 表 (a String1/String2 table such as TransString) whose String1 is 名称; "" when there is none.</summary>
        public static string GetSettings(string 名称, string 表 = "TransString")
        {
            try
            {
                var v = Scalar($"SELECT TOP 1 String2 FROM [{表.Replace("]", "]]")}] WHERE String1 = @name", new SqlParameter("@name", 名称));
                return v == null || v == DBNull.Value ? "" : Convert.ToString(v);
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"GetSettings {名称} {ex.Message}");
                return "";
            }
        }

        /// <summary>
        /// Column String{列} of the TransString row named 名称 (2 is the value, 2 + language the
        /// texts by language); 默认值 when the row, the column or its text is missing.
        /// </summary>
        public static string GetSettings2(string 名称, int 列, string 默认值 = "")
        {
            try
            {
                if (列 < 1 || 列 > 7) return 默认值;
                var v = Scalar($"SELECT TOP 1 String{列} FROM TransString WHERE String1 = @name", new SqlParameter("@name", 名称));
                var s = v == null || v == DBNull.Value ? "" : Convert.ToString(v);
                return s.Length == 0 ? 默认值 : s;
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"GetSettings2 {名称} {ex.Message}");
                return 默认值;
            }
        }

        /// <summary>Stores 值 as String2 of the TransString row named 名称, adding the row (with 说明 in String7) when missing.</summary>
        public static string SetSettings(string 名称, string 值, string 说明 = "")
        {
            try
            {
                return Convert.ToString(Scalar(@"IF EXISTS (SELECT 1 FROM TransString WHERE String1 = @name)
    UPDATE TransString SET String2 = @value WHERE String1 = @name
ELSE
    INSERT INTO TransString (String1, String2, String7) VALUES (@name, @value, @descr)",
                    new SqlParameter("@name", 名称), new SqlParameter("@value", (object)值 ?? DBNull.Value), new SqlParameter("@descr", (object)说明 ?? "")));
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"SetSettings {名称} {ex.Message}");
                return "";
            }
        }

        /// <summary>The fjson column of the order, read as OrdersfJson; Nothing when the order or its JSON is missing.</summary>
        public static DORVOLIO.Models.OrdersfJson GetOrdersfjson(object OrderID)
        {
            try
            {
                var v = Scalar("SELECT fjson FROM Orders WHERE OrderID = @id", new SqlParameter("@id", Convert.ToInt64(OrderID)));
                var s = v == null || v == DBNull.Value ? "" : Convert.ToString(v);
                return s.Length == 0 ? null : JsonConvert.DeserializeObject<DORVOLIO.Models.OrdersfJson>(s);
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"GetOrdersfjson {OrderID} {ex.Message}");
                return null;
            }
        }

        /// <summary>Writes the object as the fjson column of the order.</summary>
        public static void SetOrdersfjson(object fjson, object OrderID)
        {
            try
            {
                Scalar("UPDATE Orders SET fjson = @json WHERE OrderID = @id",
                    new SqlParameter("@json", JsonConvert.SerializeObject(fjson)), new SqlParameter("@id", Convert.ToInt64(OrderID)));
            }
            catch (Exception ex)
            {
                Debug.WriteLine($"SetOrdersfjson {OrderID} {ex.Message}");
            }
        }

        private static readonly Regex fn_parsejson = new Regex(@"dbo\.fn_parsejson\(\s*([^,()]+?)\s*,\s*N?'([^']*)'\s*\)", RegexOptions.IgnoreCase);

        /// <summary>
        /// Where the server has JSON_VALUE, turns dbo.fn_parsejson(col, N'key') into
        /// JSON_VALUE(col, N'$.key'); 检测 asks the server first when that is not known yet.
        /// </summary>
        public static string AdvJSON(string sql, bool 检测 = true)
        {
            if (isAdvJSON < 0 && 检测)
                isAdvJSON = SQL_quiry1("SELECT JSON_VALUE(N'{\"a\":\"1\"}', N'$.a')", true) == "1" ? 1 : 0;
            return isAdvJSON == 1 ? fn_parsejson.Replace(sql, "JSON_VALUE($1, N'$$.$2')") : sql;
        }

        /// <summary>
        /// The condition of a product search, to append to a WHERE: " and (…)" on the barcode,
        /// the user code and the name (equal to the text when 精确, else code starting with and
        /// name containing it), within the category 类别 when it is above 0.
        /// </summary>
        public static string 查询商品Where(string 查询文字, int 类别 = 0, bool 精确 = false)
        {
            var t = (查询文字 ?? "").Trim().Replace("'", "''");
            var where = 精确
                ? $" and (Products.BarCode = N'{t}' or Products.UserCode = N'{t}' or Products.ProductName = N'{t}')"
                : $" and (Products.BarCode = N'{t}' or Products.UserCode like N'{t}%' or Products.ProductName like N'%{t}%')";
            return 类别 > 0 ? where + $" and Products.CategoryID = {类别}" : where;
        }
    }
}
