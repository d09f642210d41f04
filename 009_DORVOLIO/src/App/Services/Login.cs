/*
 * Runs a SQL query into a DataTable and, when given a 指定格式 value, hands the table to the matching
 * converter in 商品, 客户, 报表, 销售 or 其他 to get a typed list. 查询 first passes the SQL through
 * MsSQL.AdvJSON and then fills the table with a 600-second command timeout. 转义 doubles single
 * quotes so the other service classes can put text inside the quoted SQL literals they build.
 */
using DORVOLIO.vb;
using App;
using App.Extensions;
using App.Models;
using App.vb;
using System;
using DORVOLIO;
using DORVOLIO.Models;
using DORVOLIO.Services;
using System.Data;
using System.Data.SqlClient;

namespace App.Services
{
    public class 数据连接
    {

        /// <summary>
        /// 查询 uses this for every SqlDataAdapter. It targets a local SQL Server Express instance on
        /// port 1433, with multiple active result sets enabled.
        /// </summary>
        public static string ConnectionString = $"Data Source=.\\sqlexpress,1433;Initial Catalog=jalvitia;Persist Security Info=True;MultipleActiveResultSets=true;User ID=sa;Password={StaticValue.PP2011};Connect Timeout=30";
        /// <summary>
        /// Returns object, so callers cast the result to the list type that matches 格式. The output
        /// argument only switches on logging of the SQL.
        /// </summary>
        public static object 查询(string sql, object 格式 = null, string output = null)
        {
            sql = MsSQL.AdvJSON(sql);

            // The one-line copy is used only in the log message; the adapter still runs the
            // original text.
            var s = sql.Replace("\r\n", " ");

            if (output != null)
            {
                DebugLog.Log($"查询SQL:\r\n {s}", "");
            }

            try
            {
                var da = new SqlDataAdapter(sql, ConnectionString);
                da.SelectCommand.CommandTimeout = 600;
                var dt = new DataTable();
                da.Fill(dt);
                //商品表
                if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.商品表))
                {
                    return 商品.Dt2商品表(dt);
                }
                //客户表
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.客户表))
                {
                    return 客户.Dt2客户表(dt);
                }
                //日报表
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.日报表))
                {
                    return 报表.Dt2日报表(dt);
                }
                //月报表
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.月报表))
                {
                    return 报表.Dt2月报表(dt);
                }
                //销售排行
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.销售排行))
                {
                    return 报表.Dt2销售排行(dt);
                }
                //代金券
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.代金券))
                {
                    return 报表.Dt2代金券(dt);
                }
                //销售表
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.销售表))
                {
                    return 销售.Dt2销售表(dt);
                }
                //销售详表
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.销售详表))
                {
                    return 销售.Dt2销售详表(dt);
                }
                //销售表合计
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.销售表合计))
                {
                    return 销售.Dt2销售表合计(dt);
                }
                //单据票脚
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.单据票脚))
                {
                    return 销售.Dt2单据票脚(dt);
                }
                //状态
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.状态))
                {
                    return 其他.Dt2状态(dt);
                }
                //类别
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.类别))
                {
                    return 其他.Dt2类别(dt);
                }
                //商品图片表
                else if ((格式 is 指定格式) && ((指定格式)格式 == 指定格式.商品图片表))
                {
                    return 商品.Dt2商品图片表(dt);
                }
                //原始数据

                else
                {
                    // Reached when 格式 is null, is not a 指定格式, or holds a value that none of the
                    // branches above handle.
                    return dt;
                }
            }
            catch (Exception ex)
            {
                DebugLog.Log($"查询商品错误 : {ex.Message}", "");
                // Typed callers cast the result straight to a list, so for them the error is
                // rethrown; a caller that asked for the raw table gets an empty one instead.
                if (格式 is 指定格式)
                {
                    throw;
                }
                return new DataTable();
            }

        }

        internal static string 转义(string 文字)
        {
            // Null stays null; for example it's becomes it''s.
            return 文字?.Replace("'", "''");
        }

    }
}
