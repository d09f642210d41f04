/*
 * Upgrades and repairs the SQL Server schema of one named database, and builds T-SQL strings for
 * column, default, constraint, copy and index changes. The upgrade methods strip a few characters
 * from the database name to form a key and look up fsql by that key. They then read a stored
 * version and act on it. 升级POS数据库 keeps its version as text in the StringK row with TaxType 5, and
 * writes the next version after each step so a later call resumes where it stopped. 升级POS数据库II
 * keeps a counter in the coupon column of the first Dbver row, and 修复商品表 uses Dbver.ver to decide
 * whether its default-value pass runs. The string builders only return SQL, which callers run
 * through ExecuteNonQuery.
 */
using DORVOLIO.API.Mssql;
using DORVOLIO.Models;
using DORVOLIO.Models.Common;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using FreeSql;
using FreeSql.Extensions.JsonMap;
using Newtonsoft.Json;
using System;
using System.Data;
using System.Data.Common;
using System.Data.SqlClient;
using System.Globalization;
using System.Linq;
using System.Reflection;

namespace DORVOLIO.Services
{
    public partial class Connector
    {
        /// <summary>
        /// Repairs product-related columns. Type 0 syncs the Products table structure, type 1 sets
        /// null stock counts on ProductsLite to 0, and any other type skips the switch. The
        /// default-value pass below runs when the stored version is old or when type is 999. Every
        /// exception is caught and dropped, so the caller sees no failure.
        /// </summary>
        public void 修复商品表(string dbname, int type)
        {
            try
            {
                // Removing ':', ',', '.' and '*' forms the lookup key, so "db.main" becomes
                // "dbmain". The raw dbname, not the key, is still what ExecuteNonQuery receives
                // below.
                var cz = dbname.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "");
                var fsql = ib.Get(cz);

                var ver = 0;
                try
                {
                    // If this read throws, for example because Dbver has no table or no row, ver
                    // stays 0 and the catch below hides the error.
                    ver = fsql.Select<Dbver>().OrderBy(a => a.id).First().ver;
                }
                catch
                {

                }
                switch (type)
                {
                    case 0:
                        fsql.CodeFirst.SyncStructure<Products>();  //商品表
                        break;
                    case 1:
                        fsql.Select<OrderDetailsLite>();
                        var update = fsql.Update<ProductsLite>();
                        update.Set(a => a.UnitsInStock == 0).Where(a => a.UnitsInStock == null).ExecuteAffrows();
                        update.Set(a => a.UnitsOnOrder == 0).Where(a => a.UnitsOnOrder == null).ExecuteAffrows();
                        update.Set(a => a.UnitsOnPurchase == 0).Where(a => a.UnitsOnPurchase == null).ExecuteAffrows();
                        break;
                }

                try
                {

                    // verFinal here is the class member, not a local. Type 999 forces the pass
                    // whatever the stored version is.
                    if (ver < verFinal || type == 999)
                    {

                        // Defaults are added before the backfill because a default constraint only
                        // fills new rows. The updates further down fill the nulls in existing
                        // rows.
                        ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnPurchase", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnOrder", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsInStock", "0"));

                        ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit", "1"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit2nd", "1"));

                        ExecuteNonQuery(dbname, 添加默认值("Products", "Discount", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "Tax", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("Purchase", "TaxInclude", "1"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "PricePurchase", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "SupplierID", "1"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "CategoryID", "1"));
                        ExecuteNonQuery(dbname, 添加默认值("Orders", "TaxInclude", "1"));

                        // Each update touches only rows that are still null, so running the pass
                        // again changes nothing that was already set.
                        ExecuteNonQuery(dbname, "update Products set PricePurchase=0 where PricePurchase is null;");
                        ExecuteNonQuery(dbname, "update Products set Tax=0 where Tax is null;");
                        ExecuteNonQuery(dbname, "update Products set Discount=0 where Discount is null;");
                        ExecuteNonQuery(dbname, "update Products set UnitsInStock=0 where UnitsInStock is null;");
                        ExecuteNonQuery(dbname, "update Products set UnitsOnOrder=0 where UnitsOnOrder is null;");
                        ExecuteNonQuery(dbname, "update Products set UnitsOnPurchase=0 where UnitsOnPurchase is null;");

                        ExecuteNonQuery(dbname, "update Products set SupplierID=1 where SupplierID is null;");

                        // For the two unit quantities, a zero is replaced with 1 as well as a
                        // null.
                        ExecuteNonQuery(dbname, "update Products set QuantityPerUnit2nd=1 where QuantityPerUnit2nd is null or QuantityPerUnit2nd =0;");
                        ExecuteNonQuery(dbname, "update Products set QuantityPerUnit=1 where QuantityPerUnit is null or QuantityPerUnit = 0;");

                        // For Option1 the existing rows are filled first and the defaults are
                        // added after. Because both steps are independent, either order gives the
                        // same result.
                        ExecuteNonQuery(dbname, "update [Order Details] set [Option1]=0 where [Option1] is null;");
                        ExecuteNonQuery(dbname, "update [Purchase Details] set [Option1]=0 where [Option1] is null;");
                        ExecuteNonQuery(dbname, "update [Products] set [Option1]=0 where [Option1] is null;");
                        ExecuteNonQuery(dbname, 添加默认值("[Order Details]", "Option1", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("[Purchase Details]", "Option1", "0"));
                        ExecuteNonQuery(dbname, 添加默认值("Products", "Option1", "0"));
                    }
                    else
                    {

                        Ultis.Log("跳过<108版修复");
                    }


                }catch { }
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Brings the coupon and member tables up to step 1. The local verFinal of 1 hides the
        /// class member, so this loop never reads that member.
        /// </summary>
        public void 升级POS数据库II(string dbname)
        {
            var cz = dbname.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "");
            var fsql = ib.Get(cz);
            var verFinal = 1;
            Dbver verM;
            try
            {
                verM = fsql.Select<Dbver>().OrderBy(a=>a.id).First();
                
            }
            catch (Exception)
            {
                // When the first read throws, the Dbver table is created or synced and read again.
                // An exception from this fallback is not caught and leaves the method.
                fsql.CodeFirst.SyncStructure<Dbver>();
                verM = fsql.Select<Dbver>().OrderBy(a => a.id).First();
                verM.coupon = 0;
                fsql.Update<Dbver>().SetSource(verM).UpdateColumns(a => new { a.ver }).ExecuteAffrows();
            }

            // The row is reread after every pass, so the loop stops when the stored coupon
            // reaches verFinal (1) or when a step fails.
            while (verM.coupon < verFinal)
            {
                try
                {
                    // Case 0 creates or syncs six tables and sets the counter to 1. A counter
                    // below 0 reaches the default case, which resyncs Dbver and sets the counter
                    // to 0. For example, -1 becomes 0, then 1 on the next pass, and the loop
                    // stops.
                    switch (verM.coupon)
                    {
                        case 0:
                            fsql.CodeFirst.SyncStructure<AppNotice>();  //公告
                            fsql.CodeFirst.SyncStructure<Seller>();
                            fsql.CodeFirst.SyncStructure<MemberLevel>();
                            fsql.CodeFirst.SyncStructure<Coupon>();
                            fsql.CodeFirst.SyncStructure<CouponList>();
                            fsql.CodeFirst.SyncStructure<WxUsers>();
                            verM.coupon = 1;
                            break;
                        default:
                            fsql.CodeFirst.SyncStructure<Dbver>();
                            verM.coupon = 0;
                            break;
                    }

                    // Only the coupon column is saved. If a step fails, the log gets the message
                    // and the loop stops, so the step runs again on the next call.
                    fsql.Update<Dbver>().SetSource(verM).UpdateColumns(a => new { a.coupon }).ExecuteAffrows();
                }
                catch (Exception e)
                {

                    Ultis.Log(e.Message);
                    break;
                }

                verM = fsql.Select<Dbver>().OrderBy(a=>a.id).First();
            }
        }

        /// <summary>
        /// Steps the POS schema version, stored as text in LanguageName of the StringK row with
        /// TaxType 5, up to 146. Each case applies its changes and then writes the next version, so
        /// the loop rereads and continues from there.
        /// </summary>
        public void 升级POS数据库(string dbname)
        {
            var cz = dbname.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "");
            var fsql = ib.Get(cz);
            var CS = fsql.Ado.ConnectionString;
            var verFinal = 146;
            // The StringK row with TaxType 5 must exist. Otherwise First() yields nothing and the
            // property read throws before the loop starts.
            var ver = fsql.Select<StringK>().Where(a => a.TaxType == 5).First().LanguageName
                ;
            // Blank or non-numeric text is treated as version 0, which the default case moves to
            // 112.
            if (!IsNumeric(ver)) ver = "0";

            while (Convert.ToInt32(ver) < verFinal)
            {
                try
                {
                    Ultis.Log("升级POS数据库 ver " + ver);
                    // From "0" the versions go 112, 120, 121 and on through 138, then 140, 141,
                    // 145, 146. 139 and 142 to 144 are reached only when a failed step adds one in
                    // the catch below.
                    switch (ver)
                    {

                        case "145"://修复一些报错


                            // Each drop is guarded by OBJECT_ID with type 'F', so a missing
                            // foreign key is skipped and the step can run again without error.
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Order Details_Products]', 'F') IS NOT NULL ALTER TABLE [Order Details] DROP CONSTRAINT [FK_Order Details_Products];");
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Orders_Customers]', 'F') IS NOT NULL ALTER TABLE Orders DROP CONSTRAINT[FK_Orders_Customers];");
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Order Details_Orders]', 'F') IS NOT NULL ALTER TABLE[Order Details] DROP CONSTRAINT[FK_Order Details_Orders]; ");
                            fsql.CodeFirst.SyncStructure<MiniUsersAddres>();

                            fsql.Update<StringK>().SetDto(new { LanguageName = "146" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;


                        // These versions carry no changes of their own and jump straight to 145.
                        case "144":
                        case "143":
                        case "142":

                            fsql.Update<StringK>().SetDto(new { LanguageName = "145" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "141":
                            // These ALTERs have no existence check. If one column already exists,
                            // the step throws and the catch stores 142. 142 then jumps to 145, so
                            // the later ALTERs in this step are not retried.
                            ExecuteNonQuery(dbname, "alter table [Categories] add SellerID int DEFAULT 1;");
                            ExecuteNonQuery(dbname, "alter table [Products] add SellerID int DEFAULT 1;");
                            ExecuteNonQuery(dbname, "alter table [Customers] add SellerID int DEFAULT 1;");
                            ExecuteNonQuery(dbname, "alter table [MiniOrdersDetails] add SellerID int DEFAULT 1;");
                            ExecuteNonQuery(dbname, "alter table [MiniOrders] add SellerID int DEFAULT 1;");
                            ExecuteNonQuery(dbname, "alter table [Config] add SellerID int DEFAULT 1;");
                            


                            fsql.Update<StringK>().SetDto(new { LanguageName = "145" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "140":
                            fsql.Update<StringK>().SetDto(new { LanguageName = "141" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "139":
                        case "138":
                            // 138 and 139 share this step, and both end at 140.
                            fsql.CodeFirst.SyncStructure<MessagesItem>();               
                            fsql.Update<StringK>().SetDto(new { LanguageName = "140" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "137":
                            ExecuteNonQuery(dbname, "alter table [Orders] add MiniOrderId int;");


                            fsql.Update<StringK>().SetDto(new { LanguageName = "138" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "136":
                            ExecuteNonQuery(dbname, "alter table [Orders] add PostalCode nvarchar(10);");
                            fsql.CodeFirst.SyncStructure<ChatItem>();
                            fsql.CodeFirst.SyncStructure<NoticeItem>();
                            fsql.CodeFirst.SyncStructure<TaskItem>();

                            fsql.Update<StringK>().SetDto(new { LanguageName = "137" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "135":
                            fsql.Update<StringK>().SetDto(new { LanguageName = "136" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "134":
                            // One batch of six guarded foreign key drops, separated by CRLF, sent
                            // in a single call.
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Orders_Customers]', 'F') IS NOT NULL ALTER TABLE Orders DROP CONSTRAINT [FK_Orders_Customers];\r\nIF OBJECT_ID(N'[dbo].[FK_CustomerPay_Customers]', 'F') IS NOT NULL ALTER TABLE CustomerPay DROP CONSTRAINT [FK_CustomerPay_Customers];\r\nIF OBJECT_ID(N'[dbo].[FK_Order_Details_Orders]', 'F') IS NOT NULL ALTER TABLE [Order Details] DROP CONSTRAINT [FK_Order_Details_Orders];\r\nIF OBJECT_ID(N'[dbo].[FK_ExpenseIncome_Config]', 'F') IS NOT NULL ALTER TABLE [ExpenseIncome] DROP CONSTRAINT [FK_ExpenseIncome_Config];\r\nIF OBJECT_ID(N'[dbo].[FK_ExpenseIncome_ExpenseIncomeText]', 'F') IS NOT NULL ALTER TABLE [ExpenseIncome] DROP CONSTRAINT [FK_ExpenseIncome_ExpenseIncomeText];\r\nIF OBJECT_ID(N'[dbo].[FK_Purchase Details_Purchase]', 'F') IS NOT NULL ALTER TABLE [Purchase Details] DROP CONSTRAINT [FK_Purchase Details_Purchase];\r\n");
                            fsql.Update<StringK>().SetDto(new { LanguageName = "135" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "133":
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Order Details_Products]', 'F') IS NOT NULL ALTER TABLE[Order Details] DROP CONSTRAINT[FK_Order Details_Products]; ");
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Purchase Details_ProductID]', 'F') IS NOT NULL ALTER TABLE [Purchase Details] DROP CONSTRAINT [FK_Purchase Details_ProductID];");
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[Assembly_FK00]', 'F') IS NOT NULL ALTER TABLE [Assembly] DROP CONSTRAINT [Assembly_FK00];");
                            fsql.Update<StringK>().SetDto(new { LanguageName = "134" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "132":
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Purchase_Suppliers]', 'F') IS NOT NULL ALTER TABLE Purchase DROP CONSTRAINT [FK_Purchase_Suppliers];");
                            ExecuteNonQuery(dbname, "IF OBJECT_ID(N'[dbo].[FK_Products_Suppliers]', 'F') IS NOT NULL ALTER TABLE Products DROP CONSTRAINT [FK_Products_Suppliers];");

                            fsql.Update<StringK>().SetDto(new { LanguageName = "133" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "131":
                            ExecuteNonQuery(dbname, "alter table [Orders] add FreePosRemark nvarchar(500);");
                            fsql.Update<StringK>().SetDto(new { LanguageName = "132" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "130":
                            ExecuteNonQuery(dbname, "alter table [Orders] add FreePosUserName nvarchar(50);");
                            fsql.Update<StringK>().SetDto(new { LanguageName = "131" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "129":
                            fsql.CodeFirst.SyncStructure<ChatItem>();
                            fsql.CodeFirst.SyncStructure<NoticeItem>();

                            fsql.Update<StringK>().SetDto(new { LanguageName = "130" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;

                        case "128":

                            fsql.CodeFirst.SyncStructure<TaskItem>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "129" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;

                         case "127":
                            fsql.CodeFirst.SyncStructure<NoteItem>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "128" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;

                        case "126":
                            fsql.CodeFirst.SyncStructure<NoteItem>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "127" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "125":
                            fsql.CodeFirst.SyncStructure<TaskItem>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "126" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "124":
                            fsql.CodeFirst.SyncStructure<TaskItem>();
                            // TaskDate is filled with the application machine's local time, not a
                            // database clock.
                            fsql.Update<TaskItem>().SetDto(new { TaskDate = DateTime.Now }).Where(a => a.TaskDate == null).ExecuteAffrows();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "125" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "123":
                            // In SQL Server, a new nullable column with a DEFAULT leaves existing
                            // rows null unless WITH VALUES is given. The UUID update below covers
                            // that, while Views stays null on existing rows.
                            ExecuteNonQuery(dbname, "alter table [Products] add UUID nvarchar(450) DEFAULT NEWID();");
                            ExecuteNonQuery(dbname, "alter table [Products] add Views int DEFAULT 0;");
                            // NEWID() is evaluated per row, so every row whose UUID is null gets
                            // its own value.
                            ExecuteNonQuery(dbname, "update [Products] set UUID = NEWID() where UUID is null;");
                            fsql.Update<StringK>().SetDto(new { LanguageName = "124" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "122":
                            fsql.CodeFirst.SyncStructure<CategoriesParents>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "123" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "121":
                            fsql.CodeFirst.SyncStructure<TaskItem>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "122" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "120":
                            fsql.CodeFirst.SyncStructure<IndexConfig>();
                            fsql.Update<StringK>().SetDto(new { LanguageName = "121" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        case "119":
                        case "118":
                        case "117":
                        case "116":
                        case "115":
                        case "114":
                        case "112":
                        case "113":
                            // Every version from 112 to 119 moves straight to 120.
                            fsql.Update<StringK>().SetDto(new { LanguageName = "120" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;
                        // Any other version below 112 is moved to 112, the lowest handled one.
                        default:
                            // Any other version below 112 is moved to 112, the lowest one the
                            // cases handle.
                            fsql.Update<StringK>().SetDto(new { LanguageName = "112" }).Where(a => a.TaxType == 5).ExecuteAffrows();
                            break;

                    }
                   

                }
                catch (Exception e)
                {
                    // The error goes to the handler together with the version that failed.
                    connectorErrHadle.errHadle升级POS数据库(dbname, e, ver);

                    // Moving one version up after a failure keeps the loop from retrying the same
                    // step forever. For example, a failure at "130" stores 131 and goes on to the
                    // next step.
                    var versionint = int.Parse(ver) + 1;
                    fsql.Update<StringK>().SetDto(new { LanguageName = versionint }).Where(a => a.TaxType == 5).ExecuteAffrows();
                }
                // The loop condition uses this fresh read, so whatever a case or the catch wrote
                // decides the next step.
                ver = fsql.Select<StringK>().Where(a => a.TaxType == 5).First().LanguageName;
            }

        }

        /// <summary>
        /// Tests whether a value reads as a number, returning false for null, DBNull, empty text,
        /// or any exception.
        /// </summary>
        public static bool IsNumeric(Object anyObject)
        {
            try
            {
                if (anyObject == null || anyObject is DBNull) return false;
                var testString = anyObject.ToString();
                if (testString.Length > 0)
                {
                    double test = 0;
                    CultureInfo cInfo = new CultureInfo("en-US", true);
                    // NumberStyles.Any with en-US formatting accepts signs, a decimal point,
                    // thousands separators, exponents and a currency symbol. So "146" gives true
                    // and "abc" gives false.
                    return double.TryParse(testString, NumberStyles.Any, cInfo.NumberFormat, out test);
                }
                return false;
            }
            catch (Exception)
            {
                return false;
            }
        }
        /// <summary>
        /// Alias for TableColumnSetDefaultValue. It returns SQL and does not run it.
        /// </summary>
        public string 添加默认值(string tablename, string columnsName, string defaultValue)
        {
            return TableColumnSetDefaultValue(tablename, columnsName, defaultValue);
        }
        public string TableColumnSetDefaultValue(string tablename, string columnsName, string defaultValue)
        {
            // syscolumns.cdefault holds the id of the column's default constraint, or 0 when it
            // has none. With no default, no sysobjects row matches the id, so NOT EXISTS is true
            // and the ADD DEFAULT runs. The value is quoted, so ("Products", "Tax", "0") gives ADD
            // DEFAULT (('0')) FOR[Tax].
            return "IF NOT EXISTS (SELECT name FROM sysobjects WHERE id = ( SELECT syscolumns.cdefault FROM sysobjects \r\n                    INNER JOIN syscolumns ON sysobjects.Id = syscolumns.Id\r\n                        WHERE sysobjects.name = N'" + tablename.TrimStart('[').TrimEnd(']') + "' AND syscolumns.name = N'" + columnsName + "' ) )\r\n                     ALTER TABLE " + tablename + "  ADD  DEFAULT (('" + defaultValue + "')) FOR[" + columnsName + "];";
        }

        /// <summary>
        /// Brackets are trimmed from the table name for the catalog lookup but kept in the ALTER.
        /// So "[Order Details]" matches the name Order Details and still parses in the ALTER.
        /// </summary>
        public static string TableAddColumn(string tablename, string columnsName,
                     string datatype, string defaultValue = "")
        {
            // The guard checks whether the column is already on the table. For a
            // column that does not exist, the subquery yields no row, so the ALTER runs. An empty
            // defaultValue adds the column without a DEFAULT clause.
            return "IF NOT EXISTS (SELECT syscolumns.name FROM sysobjects \r\n                    INNER JOIN syscolumns ON sysobjects.Id = syscolumns.Id\r\n                        WHERE sysobjects.name = N'" + tablename.TrimStart('[').TrimEnd(']') + "' AND syscolumns.name = N'" + columnsName + "' )\r\n                     ALTER TABLE " + tablename + "  ADD " + columnsName + " " + datatype + " " + (string.IsNullOrEmpty(defaultValue) ? "" : "DEFAULT " + defaultValue) + ";";

        }
        public static string TableDropColumn(string tablename, string columnsName)
        {
            // No existence check is built in, so the statement fails if the column is absent.
            return "ALTER TABLE " + tablename + " DROP COLUMN " + columnsName + ";";
        }
        public static string TableDrop约束(string tablename, string columnsName)
        {
            // T-SQL treats ALTER TABLE t DROP name as dropping a constraint, because the
            // CONSTRAINT keyword is optional. So the second argument must be a constraint name.
            return "ALTER TABLE " + tablename + " DROP " + columnsName + ";";
        }
        /// <summary>
        /// 使用SQL（SELECT * INTO tmpTable FROM sourceTable）完整保存表结构和其数据
        /// </summary>
        public static string CopyTable(string tablename)
        {
            // The name is built from the table name and the current time, with hh on a 12-hour
            // clock. SELECT INTO creates the new table and fails if a table of that name already
            // exists.
            string newTableName = string.Format("Copy_{0}_{1:yyyyMMdd_hhmmss}", tablename, DateTime.Now);
            return "SELECT * INTO " + newTableName + " FROM " + tablename + ";";
        }
        public string 备份表(IFreeSql fsql,string tablename)
        {
            string newTableName = string.Format("Copy_{0}_{1:yyyyMMdd_hhmmss}", tablename, DateTime.Now);
            // Unlike CopyTable, this runs the copy at once through the given fsql. It returns the
            // new name so the caller can refer to the copy.
            ExecuteNonQuery(fsql, "SELECT * INTO " + newTableName + " FROM " + tablename + ";");
            return newTableName;
        }
        public string TableAlterColumn(string tablename, string columnsName, string datatype)
        {
            // The statement has no trailing semicolon, so callers that join several statements
            // must add one.
            return "ALTER TABLE " + tablename + " ALTER COLUMN " + columnsName + " " + datatype;
        }
        public string TableDta_INDEX(string tablename, string columnsName, string INCLUDEcolumnsName = null
            , bool isAsc = true, INDEXMode indexMode = INDEXMode.非聚集索引NONCLUSTERED, string withStr = null)
        {
            // NONCLUSTERED and CLUSTERED map to their keywords, and any other INDEXMode value
            // produces UNIQUE.
            var UNIQUE = indexMode == INDEXMode.非聚集索引NONCLUSTERED ? "NONCLUSTERED"
                   : indexMode == INDEXMode.聚集索引CLUSTERED ? "CLUSTERED" : "UNIQUE";
            // For table Orders, column OrderDate, include "[CustomerID], [OrderID]" and isAsc
            // false, the name is _dta_index_Orders_OrderDate_NONCLUSTERED_CustomerIDOrderID_DESC.
            // A null include or withStr adds nothing, and tablename must be unbracketed because it
            // is wrapped in [dbo].[ ].
            return "SET ANSI_PADDING ON;\r\nCREATE " + UNIQUE +
                     " INDEX [_dta_index_" + tablename + "_" + columnsName + "_" + UNIQUE + "_" +
                     INCLUDEcolumnsName?.Replace("[", "").Replace("]", "").Replace(",", "").Replace(" ", "") + "_" +
                     (isAsc ? "" : "DESC") + "] ON [dbo].[" + tablename + "]\r\n(" +
                     columnsName + " " + (isAsc ? "" : "DESC") + ") " +
                     (string.IsNullOrWhiteSpace(INCLUDEcolumnsName) ? "" : " INCLUDE(" + INCLUDEcolumnsName + ")") + " " +
                     withStr + "  ON [PRIMARY];";
        }
        /// <summary>
        /// Differs from TableDta_INDEX only in defaulting to a clustered index. A caller may still
        /// pass another mode.
        /// </summary>
        public string TableDta_CLUSTERED_INDEX(string tablename, string columnsName, string INCLUDEcolumnsName = null,
            bool isAsc = true, INDEXMode indexMode = INDEXMode.聚集索引CLUSTERED, string withStr = null) => TableDta_INDEX(tablename, columnsName, INCLUDEcolumnsName, isAsc, indexMode, withStr);
        /// <summary>
        /// Same as TableDta_INDEX with its default nonclustered mode. It exists to give a name that
        /// matches the clustered variant.
        /// </summary>
        public string TableDta_NONCLUSTERED_INDEX(string tablename, string columnsName, string INCLUDEcolumnsName = null,
            bool isAsc = true, INDEXMode indexMode = INDEXMode.非聚集索引NONCLUSTERED, string withStr = null) => TableDta_INDEX(tablename, columnsName, INCLUDEcolumnsName, isAsc, indexMode, withStr);
    }
}
