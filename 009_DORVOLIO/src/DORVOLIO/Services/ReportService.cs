/*
 * Turns DataTable rows into typed lists and assembles the SQL text behind reports and sale orders.
 * 报表 joins a date-range WHERE clause to static SELECT templates, passes the text with a 指定格式 value
 * to 数据连接.查询, and casts the returned object to the list type it expects. The Dt2 converters in 报表
 * and 销售 build one model object per row, and a row that fails conversion is logged and left out,
 * so a list can be shorter than its table. 用户 stores a picture in Config, while 销售 builds an
 * order's product grid, opens orders, sets line quantities and totals an order through
 * MsSQL.SQL_quiry1.
 */
using DORVOLIO.vb;
using System;
using App.Services;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;
using System.IO;
using System.Linq;
using DORVOLIO.Models;
using DORVOLIO.Extensions;

namespace DORVOLIO.Services
{
    public class 报表
    {
        public static object Dt2日报表(DataTable dt)
        {
            var list = new List<ReportsDayXamarin>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    ReportsDayXamarin Item1 = new ReportsDayXamarin
                    {
                        客户名称 = row["客户名称"].ToString(),
                        电话 = row["电话"].ToString(),
                        金额 = Convert.ToDouble(row["金额"].ToString()),
                        日期 = (Tools.IsDate(row["日期"].ToString()) ? Convert.ToDateTime(row["日期"].ToString()) : Convert.ToDateTime("1900-1-1"))
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    DebugLog.Log("查询错误 : " + ex.Message, "");
                }
            }
            return list;
        }
        public static object Dt2月报表(DataTable dt)
        {
            var list = new List<ReportsMounthXamarin>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    ReportsMounthXamarin Item1 = new ReportsMounthXamarin
                    {
                        营业额 = Convert.ToDouble(row["营业额"].ToString()),
                        已收 = Convert.ToDouble(row["已收"].ToString()),
                        未收 = Convert.ToDouble(row["未收"].ToString()),
                        现金 = Convert.ToDouble(row["现金"].ToString()),
                        VISA = Convert.ToDouble(row["VISA"].ToString()),
                        其他 = Convert.ToDouble(row["其他"].ToString()),
                        汇款 = Convert.ToDouble(row["汇款"].ToString()),
                        日期 = row["日期"].ToString()
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    DebugLog.Log("查询错误 : " + ex.Message, "");
                }
            }
            return list;
        }
        /// <summary>
        /// Uses the same per-row pattern. A NULL 销售量 or 金额 drops the row, while a NULL 商品 becomes
        /// an empty string.
        /// </summary>
        public static object Dt2销售排行(DataTable dt)
        {
            var list = new List<ReportTopSaleXamarin>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    ReportTopSaleXamarin Item1 = new ReportTopSaleXamarin
                    {
                        销售量 = Convert.ToDouble(row["销售量"].ToString()),
                        商品 = row["商品"].ToString(),
                        金额 = Convert.ToDouble(row["金额"].ToString())
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    DebugLog.Log("查询错误 : " + ex.Message, "");
                }
            }
            return list;
        }
        /// <summary>
        /// Only 金额 and 日期 are read. A row with an unreadable 日期 is kept and gets 1900-1-1.
        /// </summary>
        public static object Dt2代金券(DataTable dt)
        {
            var list = new List<Reports代金券Xamarin>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    Reports代金券Xamarin Item1 = new Reports代金券Xamarin
                    {
                        金额 = Convert.ToDouble(row["金额"].ToString()),
                        日期 = (Tools.IsDate(row["日期"].ToString()) ? Convert.ToDateTime(row["日期"].ToString()) : Convert.ToDateTime("1900-1-1"))
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    DebugLog.Log("查询错误 : " + ex.Message, "");
                }
            }
            return list;
        }
        /// <summary>
        /// The base order SELECT has no WHERE clause, so callers append their own filter. The LEFT
        /// OUTER JOINs keep orders that have no Config or Customers row, and ISNULL then fills in
        /// empty customer fields. 价格方式 maps NULL or 0 to 1. 未收 is SubTotal minus Receivd, e.g. 100
        /// - 60 = 40. 销售员 joins the employee ID and UserID, e.g. 7 and "x" give "[7]x", and it is
        /// NULL when no Config row matches.
        /// </summary>
        internal static string Q单据列表 = @"
SELECT 
Orders.OrderID, 
Orders.OrderDate as 日期, 
Orders.CustomerID AS 客户ID, 
ISNULL(Customers.CompanyName, '') AS 客户名称,
ISNULL(Customers.Phone, '') AS 电话, 
ISNULL(Customers.Address, '') AS 地址, 
ISNULL(Customers.TaxNumber, '') AS 税号, 
ISNULL(Customers.ConsumerOnOrder, 0) AS 消费合计, 
case when Customers.PriceType is null or Customers.PriceType=0 then 1 else Customers.PriceType end AS 价格方式, 
ISNULL(Customers.VIPID, '') AS VIP卡号, 
CASE WHEN isdate(LastPurchaseDate) = 1 THEN LastPurchaseDate ELSE '1900-1-1' END AS 最后消费日期, 
Orders.AlbaranID, 
Orders.FacturaID, 
Orders.Status as 状态, 
Orders.SubTotal as 合计, 
Orders.Receivd as 已收, 
Orders.SubTotal - Orders.Receivd AS 未收, 
Orders.Remark as 备注, 
Orders.ShipAddress as 开单机器,  
Orders.EmployeeID as 销售员ID, 
'[' + CAST(Orders.EmployeeID AS varchar(MAX)) + ']' + Config.UserID AS 销售员,
JSON_VALUE(Orders.fjson, '$.UKEY') as UKEY 
FROM    Orders LEFT OUTER JOIN
            Config ON Orders.EmployeeID = Config.EmployeeID LEFT OUTER JOIN
            Customers ON Orders.CustomerID = Customers.CustomerID
";
        /// <summary>
        /// Date1 and Date2 set a range that runs from the start of Date1 to 23:59:59 on Date2, so
        /// passing the same day twice covers the whole day.
        /// </summary>
        public static List<OrderXamarin> 日报表(DateTime Date1, DateTime Date2, string 查询条件 = "", string Group条件 = "")
        {
            string datestr = "BETWEEN '" + Tools.ConvDate(Date1, false) + " 0:0:0' AND '" + Tools.ConvDate(Date2, false) + " 23:59:59'";
            string query条件 = "WHERE (Orders.OrderDate " + datestr + ") ";
            string id = Login.Session.PhotoServer;
            // 查询条件 is placed after the date clause as it is, so it must start with AND or OR.
            // Passing null throws on .Length.
            if (查询条件.Length > 0)
            {
                query条件 += " " + 查询条件 + " ";
            }
            // Group条件 goes last, so it can hold GROUP BY or ORDER BY text. The cast throws
            // InvalidCastException if 查询 returns anything other than List<OrderXamarin>.
            var dt = (List<OrderXamarin>)数据连接.查询(Q单据列表 + " " + query条件 + " " + Group条件, 指定格式.销售表);
            return dt;
        }

        /// <summary>
        /// The default Group条件 groups by the same yyyy-mm-dd text that Q月报表 selects as 日期. A
        /// replacement must still group by that expression, because 日期 is the only column that is
        /// not aggregated.
        /// </summary>
        public static List<ReportsMounthXamarin> 月报表(DateTime Date1, DateTime Date2, string 查询条件 = "", string Group条件 = " group by CONVERT(VARCHAR(10), OrderDate, 121) Order by CONVERT(VARCHAR(10), OrderDate, 121) ")
        {
            string datestr = "BETWEEN '" + Tools.ConvDate(Date1, false) + " 0:0:0' AND '" + Tools.ConvDate(Date2, false) + " 23:59:59'";
            string query条件 = "WHERE (Orders.OrderDate " + datestr + ") ";
            string id = Login.Session.PhotoServer;
            if (查询条件.Length > 0)
            {
                query条件 += " " + 查询条件 + " ";
            }
            var dt = (List<ReportsMounthXamarin>)数据连接.查询(Q月报表 + " " + query条件 + " " + Group条件, 指定格式.月报表);
            return dt;
        }
        /// <summary>
        /// Groups by year and month, and orders by the numeric DATEPART values rather than the 日期
        /// text. This keeps month 10 after month 2, where a text sort would put "…-10" first.
        /// </summary>
        public static List<ReportsMounthXamarin> 年报表(DateTime Date1, DateTime Date2)
        {
            string datestr = "BETWEEN '" + Tools.ConvDate(Date1, false) + " 0:0:0' AND '" + Tools.ConvDate(Date2, false) + " 23:59:59'";
            string query条件 = "WHERE (Orders.OrderDate " + datestr + ") ";
            string id = Login.Session.PhotoServer;
            var dt = (List<ReportsMounthXamarin>)数据连接.查询(@"SELECT   CONVERT(varchar(100),DATEPART(yyyy, OrderDate)) + '-'+  CONVERT(varchar(100),DATEPART(m, OrderDate))  as 日期,  sum(SubTotal) as 营业额,  sum(Receivd) as 已收,  sum(SubTotal - Receivd) AS 未收, sum(Cash) as 现金,  sum(VISA) as VISA,  sum(PayOthers) as 其他,  sum(Bank) as 汇款   FROM Orders  " + query条件 + " group by DATEPART(yyyy, OrderDate),DATEPART(m, OrderDate) Order by DATEPART(yyyy, OrderDate),DATEPART(m, OrderDate)", 指定格式.月报表, "debug");
            return dt;
        }
        /// <summary>
        /// Every column is an aggregate wrapped in isnull. With no Group条件, an empty date range
        /// still returns one row of zeros.
        /// </summary>
        private static string Q单据列表合计 = @"
SELECT 
isnull(sum(Orders.SubTotal),0) as 合计, 
isnull(sum(Orders.Receivd),0) as 已收, 
isnull(sum(Orders.SubTotal - Orders.Receivd),0) AS 未收
FROM     Orders LEFT OUTER JOIN
            Config ON Orders.EmployeeID = Config.EmployeeID LEFT OUTER JOIN
            Customers ON Orders.CustomerID = Customers.CustomerID
";
        /// <summary>
        /// Builds the same WHERE clause as 日报表 over the same joins, so a 查询条件 that refers to
        /// Customers or Config columns works here too. The totals then match the list that 日报表
        /// returns for the same arguments.
        /// </summary>
        public static List<OrderTotal> 日报表合计(DateTime Date1, DateTime Date2, string 查询条件 = "", string Group条件 = "")
        {
            string datestr = "BETWEEN '" + Tools.ConvDate(Date1, false) + " 0:0:0' AND '" + Tools.ConvDate(Date2, false) + " 23:59:59'";
            string query条件 = "WHERE (Orders.OrderDate " + datestr + ") ";
            string id = Login.Session.PhotoServer;
            if (查询条件.Length > 0)
            {
                query条件 += " " + 查询条件 + " ";
            }
            string SQL = Q单据列表合计 + " " + query条件 + " " + Group条件;
            var dt = (List<OrderTotal>)数据连接.查询(SQL, 指定格式.销售表合计);
            return dt;
        }
        /// <summary>
        /// A line's value is UnitPrice*Quantity*(100-Discount)/100, so price 10, quantity 3 and
        /// discount 20 give 24. 包数量 divides by QuantityPerUnit, and a zero there makes SQL Server
        /// raise a divide-by-zero error.
        /// </summary>
        private static string Q单据票脚合计 = @"
SELECT 
isnull(sum(UnitPrice*Quantity*(100-Discount)/100),0) as 合计, 
isnull(sum(Quantity),0) as 数量, 
isnull(sum(Quantity/QuantityPerUnit),0) AS 包数量
FROM      [Order Details] 
";
        public static List<OrderFoots> 单据票脚(int New_OrderID)
        {
            // New_OrderID is an int, so formatting it into the text adds only digits. Because of
            // isnull, an order with no lines still yields one row of zeros.
            var dt = (List<OrderFoots>)数据连接.查询(string.Format("{0} Where (OrderID = {1})", Q单据票脚合计, New_OrderID), 指定格式.单据票脚);
            return dt;
        }
        
        /// <summary>
        /// The braces are plain text, not string.Format slots; 销售排行 swaps them with Replace. Only
        /// orders with status '已结账' count. Lines whose product row is missing are kept with a NULL
        /// name. The cast to int drops the fractional part of the summed quantity. Rows are sorted
        /// by quantity, largest first.
        /// </summary>
        private static string Q销售排行表 = "SELECT  Products.BarCode as 条码 ,Products.ProductName as 商品, cast(SUM([Order Details].Quantity) as int) AS 销售量 , SUM([Order Details].UnitPrice * [Order Details].Quantity * (100 - [Order Details].Discount) / 100) AS 金额\r\n" +
"            FROM Orders INNER JOIN \r\n" +
"                     [Order Details] ON Orders.OrderID = [Order Details].OrderID LEFT OUTER JOIN\r\n" +
"                     Products ON[Order Details].ProductID = Products.ProductID \r\n" +
"            WHERE(Orders.OrderDate {datestr}) AND(Orders.Status = '已结账') \r\n" +
"            {Group条件} \r\n" +
"            Order By SUM([Order Details].Quantity) desc";
        /// <summary>
        /// The SELECT lists BarCode and ProductName without aggregating them, so any replacement
        /// Group条件 must still group by both columns.
        /// </summary>
        public static List<OrderXamarin> 销售排行(DateTime Date1, DateTime Date2, string Group条件 = "GROUP BY Products.ProductName, Products.BarCode")
        {
            string datestr = "BETWEEN '" + Tools.ConvDate(Date1, false) + " 0:0:0' AND '" + Tools.ConvDate(Date2, false) + " 23:59:59'";
            var dt = (List<OrderXamarin>)数据连接.查询(Q销售排行表.Replace("{datestr}", datestr).Replace("{Group条件}", Group条件), 指定格式.销售排行);
            return dt;
        }
        /// <summary>
        /// Has no WHERE clause or GROUP BY; 月报表 appends both. CONVERT style 121 cut to VARCHAR(10)
        /// leaves just the yyyy-mm-dd part of OrderDate.
        /// </summary>
        private static string Q月报表 = @"SELECT 
CONVERT(VARCHAR(10), OrderDate, 121)  as 日期, 
sum(SubTotal) as 营业额, 
sum(Receivd) as 已收, 
sum(SubTotal - Receivd) AS 未收,
sum(Cash) as 现金, 
sum(VISA) as VISA, 
sum(PayOthers) as 其他, 
sum(Bank) as 汇款  
FROM Orders  
";
    }
    public class 用户
    {
        /// <summary>
        /// Returns "OK" in every case, including when Image or EmployeeID is null, and so nothing
        /// is written, and when no Config row matches. The picture bytes go in as a VarBinary
        /// parameter. Only the int EmployeeID is formatted into the text. The using blocks dispose
        /// the command and connection even if ExecuteNonQuery throws.
        /// </summary>
        public static string 更新(Stream Image, int? EmployeeID)
        {
            if (Image != null)
            {
                if (EmployeeID.HasValue)
                {
                    using (var withBlock = new SqlConnection(MsSQL.ConnectionString))
                    using (var withBlock1 = new SqlCommand(string.Format("update Config set Picture = @Content Where EmployeeID={0}", EmployeeID), withBlock))
                    {
                        SqlParameter param1 = withBlock1.Parameters.Add("@Content", SqlDbType.VarBinary);
                        param1.Value = Tools.StreamToBytes(Image);
                        withBlock.Open();
                        withBlock1.ExecuteNonQuery();
                        withBlock.Close();
                    }
                }
            }
            return "OK";
        }
    }
    public class 进货
    {
    }
    public class 销售
    {
        /// <summary>
        /// Maps the columns of Q单据列表 one to one. 消费合计 already arrives as a number because the SQL
        /// wraps it in ISNULL. 合计, 已收 and 未收 map DBNull to 0, so an order with a NULL SubTotal gets
        /// 0 for 合计 and 未收.
        /// </summary>
        public static object Dt2销售表(DataTable dt)
        {
            var list = new List<OrderXamarin>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    OrderXamarin Item1 = new OrderXamarin
                    {
                        OrderID = Convert.ToInt32(row["OrderID"].ToString()),
                        日期 = (DORVOLIO.Tools.IsDate(row["日期"].ToString()) ? Convert.ToDateTime(row["日期"].ToString()) : Convert.ToDateTime("1900-1-1")),
                        客户ID = row["客户ID"].ToString(),
                        客户名称 = row["客户名称"].ToString(),
                        电话 = row["电话"].ToString(),
                        地址 = row["地址"].ToString(),
                        税号 = row["税号"].ToString(),
                        消费合计 = (row["消费合计"] == null ? 0 : Convert.ToDouble(row["消费合计"].ToString())),
                        价格方式 = row["价格方式"].ToString(),
                        VIP卡号 = row["VIP卡号"].ToString(),
                        最后消费日期 = (Tools.IsDate(row["最后消费日期"].ToString()) ? Convert.ToDateTime(row["最后消费日期"].ToString()) : Convert.ToDateTime("1900-1-1")),
                        FacturaID = row["FacturaID"].ToString(),
                        AlbaranID = row["AlbaranID"].ToString(),
                        状态 = row["状态"].ToString(),
                        合计 = (row["合计"] == DBNull.Value ? 0 : Convert.ToDouble(row["合计"].ToString())),
                        已收 = (row["已收"] == DBNull.Value ? 0 : Convert.ToDouble(row["已收"].ToString())),
                        未收 = (row["未收"] == DBNull.Value ? 0 : Convert.ToDouble(row["未收"].ToString())),
                        备注 = row["备注"].ToString(),
                        开单机器 = row["开单机器"].ToString(),
                        销售员ID = row["销售员ID"].ToString(),
                        销售员 = row["销售员"].ToString(),
                        UKEY = row["UKEY"].ToString()
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    // The order ID is logged in a second step inside its own try. If the OrderID
                    // column itself was the cause, this second read throws again and the empty
                    // catch ignores it.
                    DebugLog.Log("查询错误 : " + ex.Message + " OrderID : ", "");
                    try
                    {
                        DORVOLIO.DebugLog.Log(row["OrderID"].ToString(), "");
                    }
                    catch
                    {
                    }
                }
            }
            return list;
        }
        /// <summary>
        /// The 合计 query wraps each sum in isnull, so values arrive numeric. Without a Group条件 the
        /// list holds a single element.
        /// </summary>
        public static object Dt2销售表合计(DataTable dt)
        {
            var list = new List<OrderTotal>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    OrderTotal Item1 = new OrderTotal
                    {
                        合计 = (row["合计"] == null ? 0 : Convert.ToDouble(row["合计"].ToString())),
                        已收 = (row["已收"] == null ? 0 : Convert.ToDouble(row["已收"].ToString())),
                        未收 = (row["未收"] == null ? 0 : Convert.ToDouble(row["未收"].ToString()))
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    DebugLog.Log("查询错误 : " + ex.Message, "");
                }
            }
            return list;
        }
        /// <summary>
        /// 合计 becomes a double, while 包数量 and 数量 become floats. Any cell that fails to convert
        /// drops the whole row.
        /// </summary>
        public static object Dt2单据票脚(DataTable dt)
        {
            var list = new List<OrderFoots>();
            foreach (DataRow row in dt.Rows)
            {
                try
                {
                    OrderFoots Item1 = new OrderFoots
                    {
                        合计 = (row["合计"] == null ? 0 : Convert.ToDouble(row["合计"].ToString())),
                        包数量 = (row["包数量"] == null ? 0 : Convert.ToSingle(row["包数量"].ToString())),
                        数量 = (row["数量"] == null ? 0 : Convert.ToSingle(row["数量"].ToString()))
                    };
                    list.Add(Item1);
                }
                catch (Exception ex)
                {
                    DebugLog.Log("查询错误 : " + ex.Message, "");
                }
            }
            return list;
        }
        /// <summary>
        /// ID is set to list.Count before the add, so successful rows are numbered 0, 1, 2 and so
        /// on. Skipped rows use no number, so the IDs stay contiguous.
        /// </summary>
        public static object Dt2销售详表(DataTable dt)
        {
            var list = new List<OrderDetailsXamarin>();
            if (dt.Rows.Count > 0)
            {
                foreach (DataRow row in dt.Rows)
                {
                    try
                    {
                        // This is an unboxing cast, so 折扣 must come back as a SQL float. An int or
                        // decimal value throws InvalidCastException and the row is skipped.
                        // Math.Round uses banker's rounding: 12.5 becomes 12 and 13.5 becomes 14.
                        double D = (double)row["折扣"];
                        int i = (int)Math.Round(D);
                        list.Add(new OrderDetailsXamarin
                        {
                            ID = list.Count,
                            OrderID = Convert.ToInt32(row["OrderID"].ToString()),
                            条码 = row["条码"].ToString(),
                            编号 = row["编号"].ToString(),
                            商品ID = row["ID"].ToString(),
                            商品 = row["商品"].ToString(),
                            价格 = Convert.ToDouble(row["价格"].ToString()),
                            价格1 = Convert.ToDouble(row["价格1"].ToString()),
                            价格2 = Convert.ToDouble(row["价格2"].ToString()),
                            价格3 = Convert.ToDouble(row["价格3"].ToString()),
                            价格4 = Convert.ToDouble(row["价格4"].ToString()),
                            价格5 = Convert.ToDouble(row["价格5"].ToString()),
                            折扣 = i,
                            Tax = Convert.ToDouble(row["Tax"].ToString()),
                            库存 = Convert.ToSingle(row["库存"].ToString()),
                            QuantityPerUnit = Convert.ToInt32(row["QuantityPerUnit"].ToString()),
                            QuantityPerUnit2nd = Convert.ToInt32(row["QuantityPerUnit2nd"].ToString()),
                            数量 = Convert.ToSingle(row["数量"].ToString()),
                            图片 = row["图片"].ToString(),
                            日期 = (DORVOLIO.Tools.IsDate(row["日期"].ToString()) ? Convert.ToDateTime(row["日期"].ToString()) : Convert.ToDateTime("1900-1-1")),
                            备注 = row["备注"].ToString(),
                            可编辑 = Convert.ToBoolean(row["可编辑"].ToString()),
                            CategoryID = Convert.ToInt32(row["CategoryID"].ToString()),
                            MarketingNO = Convert.ToInt32(row["MarketingNO"].ToString()),
                            Image = (row["Image"] == null ? null : row["Image"] as byte[])
                        });
                    }
                    catch (Exception ex)
                    {
                        DebugLog.Log("查询错误 : " + ex.Message, "");
                    }
                }
            }
            return list;
        }
        /// <summary>
        /// Returns product rows merged with this order's lines. "**" adds no text filter and keeps
        /// the LEFT JOIN, so every product is listed. Other non-empty text gets a filter from
        /// MsSQL.查询商品Where. Empty text with an empty 附加条件 switches to RIGHT OUTER JOIN, which lists
        /// only the products already in the order.
        /// </summary>
        public static List<OrderDetailsXamarin> 查询商品(string 查询文字, int New_OrderID, bool 可编辑, bool ImageSaveToDB = false, string 附加条件 = "", string 附加价格方式 = "")
        {
            string 商品查询条件 = "";
            string innerjoin = "LEFT OUTER JOIN";
            string id = Login.Session.PhotoServer;
            if (查询文字.Equals("**"))
            {
            }
            else 
            if (查询文字.Length > 0)
            {
                DORVOLIO.DebugLog.Log("查询关键字 [" + 查询文字 + "]", "");
                商品查询条件 = MsSQL.查询商品Where(查询文字);
            }
            else if (附加条件.Length == 0 && 查询文字.Length == 0)
            {
                innerjoin = "RIGHT OUTER JOIN"; //只显示订单中的商品
            }
            商品查询条件 += 附加条件;
            
            // A leading " and" (any case) would produce "where and …", so Remove(1,4) cuts "and"
            // and the space after it. For example, " and Products.X=1" becomes " Products.X=1".
            if (商品查询条件.StartsWith(" and", StringComparison.OrdinalIgnoreCase))
            {
                商品查询条件 = 商品查询条件.Remove(1, 4);
            }
            if (商品查询条件.Length > 0)
            {
                商品查询条件 = "where " + 商品查询条件;
            }

            // {0} becomes 'True' or 'False', which Dt2销售详表 reads back with Convert.ToBoolean. {2}
            // is appended to the UnitPrice column name, so "2" selects UnitPrice2. An order line's
            // own price, discount, tax and name take priority over the product's. 图片 is
            // Login.Session.PhotoServer + Picture + ".jpg", or empty when PhotoServer is 'NO'. {6}
            // either selects Products.Image or a literal null aliased Image. Lines with the same
            // product and price are summed. Sorting by DATALENGTH first puts barcode "9" before
            // "10".
            var SQL = string.Format(@"
SELECT
'{0}' as 可编辑,
{1} as OrderID,
case when Products.BarCode is null then '' else Products.BarCode end AS 条码, 
case when Products.UserCode is null then '' else Products.UserCode end as 编号,
isnull(derivedtbl_1.ProductName,Products.ProductName) AS 商品, 
isnull(derivedtbl_1.UnitPrice,isnull(Products.UnitPrice{2},0)) as 价格,
isnull(Products.UnitPrice,0) as 价格1,
isnull(Products.UnitPrice2,0) as 价格2,
isnull(Products.UnitPrice3,0) as 价格3,
isnull(Products.UnitPrice4,0) as 价格4,
isnull(Products.UnitPrice5,0) as 价格5,
isnull(derivedtbl_1.Discount,isnull(Products.Discount,0)) as 折扣,
isnull(Products.UnitsInStock,0) AS 库存,
isnull(derivedtbl_1.Tax,isnull(Products.Tax,0)) as Tax,
isnull(Products.QuantityPerUnit,1) as QuantityPerUnit,
isnull(Products.QuantityPerUnit2nd,1) as QuantityPerUnit2nd,
CONVERT(varchar(10), CONVERT(DateTime,CASE WHEN ProductName3 IS NULL THEN '1900-1-1' ELSE ProductName3 END), 23) AS 日期, 
case when cast(Products.Picture as nvarchar(max)) is null then '' else case when '{3}' = 'NO' or '{4}' is null then '' else '{5}' + cast(Products.Picture as nvarchar(max)) + '.jpg' end end AS 图片, 
Products.ProductID AS ID, 
case when derivedtbl_1.Quantity is null then 0 else derivedtbl_1.Quantity end as 数量, 
'' as 备注,
isnull(Products.CategoryID,0) as CategoryID,
isnull(Products.MarketingNO,0) as MarketingNO,
{6}Image

FROM    Products {7}
                    (SELECT   ProductID, SUM(Quantity) AS Quantity,UnitPrice,ProductName,Discount,Tax
                     FROM      [Order Details]
                     WHERE   (OrderID = {8})
                     GROUP BY ProductID,UnitPrice,ProductName,Discount,Tax) AS derivedtbl_1 ON Products.ProductID = derivedtbl_1.ProductID 
{9} 
ORDER BY DATALENGTH(Products.BarCode),Products.BarCode", 可编辑, New_OrderID, 附加价格方式, id, id, id, ImageSaveToDB ? "" : "null as ", innerjoin, New_OrderID, 商品查询条件);
            var dt = (List<OrderDetailsXamarin>)数据连接.查询(SQL, 指定格式.销售详表);
            return dt;
        }

        /// <summary>
        /// NewOrder returns the new OrderID. 单据头 then reads that order back through Q单据列表, so the
        /// caller receives the stored header.
        /// </summary>
        public static OrderXamarin 新建单据(POSLogService _log , 报表 _reportService)
        {
                _log.sale(0, "   {Button新建单据.Click}");
                var O = new OrdersOld(_log, _reportService);
                int New_OrderID = O.NewOrder(string.Empty, "新开单", string.Empty, "");//新建单据
            return 单据头(New_OrderID);
        }
        public static OrderXamarin 单据头(int New_OrderID)
        {

            string SQL = string.Format(" Select  JSON_VALUE(fjson, '$.UKEY') as 参考号   FROM [Orders] " +
            @"            WHERE JSON_VALUE(fjson, '$.SupplierID')= {0}
            and([Status] like '锁定中%' or([Status] = N'服务中' and JSON_VALUE(fjson, '$.STEP') like '%【生成网络订单】')
             and JSON_VALUE(fjson, '$.UKEY')   is not   NULL) and OrderID = {1}", Login.Session.SupplierID, New_OrderID);



            SQL = MsSQL.SQL_quiry1(SQL);
            // dt[0] throws ArgumentOutOfRangeException if no order has this ID, or if its row
            // failed conversion in Dt2销售表.
            var dt = (List<OrderXamarin>)数据连接.查询(string.Format("{0} WHERE   (Orders.OrderID = {1}) ", 报表.Q单据列表, New_OrderID), 指定格式.销售表);
            return dt[0];
        }
        /// <summary>
        /// Sets, rather than adds to, the quantity of one barcode at one unit price in an order.
        /// The price is written in invariant "R" form, so 2.5 stays "2.5" even under a culture with
        /// a decimal comma. Text values have their quotes doubled and numbers are checked before
        /// they go into the SQL.
        /// </summary>
        public static string 商品下单(string SQL_OrderID, int SQL_Quantity, string SQL_BarCode, double SQL_UnitPrice, string SQL_Discount = "")
        {
            string orderID = SqlNumber(SQL_OrderID);
            string barCode = SqlText(SQL_BarCode);
            string unitPrice = SQL_UnitPrice.ToString("R", CultureInfo.InvariantCulture);
            string SQL = string.Format("Select  sum(Quantity) As QuantityTotal  FROM [Order Details] where OrderID={0} And  BarCode = N'{1}' and UnitPrice={2}", orderID, barCode, unitPrice);
            string k = MsSQL.SQL_quiry1(SQL, true); //查询OrderID:= {0}有没有BarCode:= {1}这个商品
            // An empty result means no matching line, so the else branch inserts one through
            // OrdersOld.SaveDetailsII. Note that it passes the raw arguments, not the escaped
            // ones.
            if (k.Length > 0)
            {
                if (SQL_Quantity == 0)
                {
                    SQL = string.Format("delete from [Order Details] where OrderID={0} and BarCode=N'{1}' and UnitPrice={2}", orderID, barCode, unitPrice);
                    MsSQL.SQL_quiry1(SQL);  //删除OrderID:= {0}中BarCode:= {1}的商品项目
                }
                else
                {
                    if (!SQL_Discount.Equals(""))
                    {
                        // An empty SQL_Discount leaves the stored Discount unchanged. Text that
                        // does not parse as a number becomes ",Discount=0".
                        SQL_Discount = ",Discount=" + SqlNumber(SQL_Discount);
                    }

                    // The UPDATE sets every matching line, and the DELETE then keeps only the one
                    // with the highest ID. For example, lines with IDs 5 and 8 and quantity 3 end
                    // as a single line, ID 8, with quantity 3.
                    SQL = string.Format(@"UPDATE [Order Details] SET Quantity={0} {1} WHERE BarCode=N'{2}' and OrderID={3} and UnitPrice={4};DELETE FROM [Order Details] where ID not in ( 
                        select max(ID) from[Order Details] where OrderID = {5} And BarCode = N'{6}' and UnitPrice = {7}
                        ) and OrderID = {8} And BarCode = N'{9}' and UnitPrice = {10}", SQL_Quantity, SQL_Discount, barCode, orderID, unitPrice, orderID, barCode, unitPrice, orderID, barCode, unitPrice);
                    MsSQL.SQL_quiry1(SQL); //修改 OrderID:= {0}中BarCode:= {1}的商品数量 
                }
            }
            else
            {
                OrdersOld.SaveDetailsII(SQL_OrderID, SQL_BarCode, SQL_Quantity, SQL_UnitPrice, SQL_Discount);
            }
            return "";
        }
        public static OrderXamarin 单据合计(string SQL_OrderID, OrderXamarin OrderInfo)
        {
            // An order with no lines gives a NULL sum. Whatever text SQL_quiry1 returns then fails
            // Tools.IsNumeric, so 合计 becomes 0. The OrderInfo passed in is changed and returned,
            // not copied.
            string SQL = MsSQL.SQL_quiry1("SELECT   sum(UnitPrice * Quantity * (100 - Discount) / 100)  FROM [Order Details] where OrderID=" + SqlNumber(SQL_OrderID));
            if (DORVOLIO.Tools.IsNumeric(SQL))
            {
                OrderInfo.合计 = double.Parse(SQL);
            }
            else
            {
                OrderInfo.合计 = 0;
            }
            return OrderInfo;
        }
        private static string SqlText(string value)
        {
            // Doubles each single quote so the value fits inside an N'…' literal, e.g. a'b becomes
            // a''b. Null gives an empty string.
            return value == null ? "" : value.Replace("'", "''");
        }
        private static string SqlNumber(string value)
        {
            double number;
            // Returns the caller's trimmed text, not a reformatted number. NumberStyles.Float
            // allows no thousands separator, so " 12.5 " gives "12.5", "12,5" gives "0", and "1e3"
            // passes through unchanged.
            return double.TryParse(value, NumberStyles.Float, CultureInfo.InvariantCulture, out number) ? value.Trim() : "0";
        }

    }




}
