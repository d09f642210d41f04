/*
 * Checks whether a SQL Server database can be reached and records what happened. Both test
 * methods, sync and async, first pass the connection string through UpdateConnectionString to
 * force a 3-second connect timeout. They then open a connection and run SELECT 1, and any
 * exception is sent to Logs and becomes a false result. Logs writes to the debug output and, by
 * default, also appends to a monthly log file.
 */
using FreeSql;
using System;
using System.Data.SqlClient;
using System.IO;
using System.Text.RegularExpressions;
using System.Threading.Tasks;
using System.Security.Cryptography;

namespace DORVOLIO.Services
{
    public static class FreeSqlAdo
    {
        // 如果连接错误信息增加连接超时时间限制，优化连接建立时间
        public static string UpdateConnectionString(string connectionString)
        {
            // Only entries spelled exactly ';Connect Timeout=' followed by digits are removed
            // before the new value is appended, so 'Server=a;Connect Timeout=30' becomes
            // 'Server=a;Connect Timeout=3'.
            string timeoutPattern = @";Connect Timeout=\d+";
            connectionString = Regex.Replace(connectionString, timeoutPattern, string.Empty); ;
            connectionString += ";Connect Timeout=3"; // 加快连接速度
            return connectionString;
        }

        // 修改SQL连接测试方法
        public static bool TestSqlConnection(this IAdo IAdo) => TestSqlConnection(IAdo.ConnectionString);
        public static bool TestSqlConnection(string connectionString)
        {
            try
            {
                // 测试前先把设置时间连接调短点
                connectionString = UpdateConnectionString(connectionString);
                using (var connection = new SqlConnection(connectionString))
                {
                    connection.Open();
                    // 执行简单查询测试
                    using (var command = new SqlCommand("SELECT 1", connection))
                    {
                        command.ExecuteNonQuery();
                    }
                }
                return true;
            }
            catch (Exception ex)
            {
                // A failure while opening or querying is logged and reported as false, so the
                // exception does not reach the caller.
                Logs("SQL连接测试失败: " + ex.Message);
                return false;
            }
        }

        // 添加异步方法
        public static async Task<bool> TestSqlConnectionAsync(this IAdo IAdo) => await TestSqlConnectionAsync(IAdo.ConnectionString);
        public static async Task<bool> TestSqlConnectionAsync(string connectionString)
        {
            try
            {
                // 测试前先把设置时间连接调短点
                connectionString = UpdateConnectionString(connectionString);
                using (var connection = new SqlConnection(connectionString))
                {
                    await connection.OpenAsync();
                    // 执行简单查询测试
                    using (var command = new SqlCommand("SELECT 1", connection))
                    {
                        await command.ExecuteNonQueryAsync();
                    }
                }
                return true;
            }
            catch (Exception ex)
            {
                Logs("SQL连接测试失败: " + ex.Message);
                return false;
            }
        }

        private static string Logfile()
        {
            string baseDirectory = AppDomain.CurrentDomain.BaseDirectory;
            // Two GetParent calls walk up from the application base directory to choose the folder
            // that holds the log.
            string parentDirectory = Directory.GetParent(Directory.GetParent(baseDirectory).FullName).FullName;
            // The name carries the year and month, so a new file starts each month.
            string filePath = Path.Combine(parentDirectory  , $"log_{DateTime.Now:yyyyMM}.log");
            return filePath;
        }
        public static void Logs(string logs , bool savetofile = true , bool warning = false, bool debug = true)
        {
            Ultis.Log($"{DateTime.Now:HH:mm:ss} {(warning ? "(警告) " : "")}{logs}");
            try
            {
                if (savetofile)
                {
                    // The file line has the full date but not the warning prefix, and any I/O
                    // error is swallowed below so logging cannot throw here.
                    File.AppendAllText(Logfile(), $"\r\n{DateTime.Now:yyyy-MM-dd HH:mm:ss} {logs}");
                }
            }
            catch (Exception )
            {
            }
        }

    }
}
