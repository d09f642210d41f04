/*
 * Manages FreeSql connections that are kept in the shared `ib` registry, and runs statements and
 * repairs against them. Registry entries are looked up either by a cleaned database name or by a
 * fixed key. Each ib连接… method registers its matching 初始化… builder under a fixed key the first
 * time and then returns the cached instance. Each builder logs every SQL command and turns off
 * global parameterisation. The list properties query those pools on every read. The maintenance
 * methods seed a mini-app database, add column defaults and fill NULLs, all through
 * ExecuteNonQuery, which runs only on SQL Server and sends failures to connectorErrHadle.
 */
using DORVOLIO.API;
using DORVOLIO.Extensions;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Models.ViewModel;
using Britelix;
using DalsaVex;
using FreeSql;
using FreeSql.Internal.Model;
using Microsoft.Extensions.Configuration;
using cyveliav6;
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.IO.Compression;
using System.Linq;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Security.Cryptography.X509Certificates;

namespace DORVOLIO.Services
{
   public partial class Connector
    {

         #region 按session id相应数据库//////////////////////////////////////////

        /// <summary>
        /// Copies sample mini-app rows from the "demo5" database into the database named by dbname.
        /// The order matters: the Seller table structure is synced on the target first, then all
        /// rows are read from the source, the seller is renamed, and only then is anything
        /// inserted.
        /// </summary>
        public void 初始化miniApp数据(string dbname)
        {
            // Removes ':', ',', '.' and '*' to build the registry key, so "shop.db:1" becomes
            // "shopdb1". ExecuteNonQuery(string, …), CommandFluent and 类别已删除的商品 clean the name the
            // same way, so they all reach the same entry.
            string cx = dbname
                .Replace(":", "")
                .Replace(",", "")
                .Replace(".", "")
                .Replace("*", "");

            // Only looks up an existing registry entry under the cleaned key. This method does not
            // register one.
            var fsql = ib.Get(cx);
            

            // Seller is the only table whose structure is synced here. The other five tables are
            // inserted into without a sync.
            fsql.CodeFirst.SyncStructure<Seller>();
            


            var mobileFsql=ib连接数据("demo5");




            // The filter is on ID 1, so the list holds at most one seller.
            var Seller = mobileFsql.Select<Seller>().Where(a => a.ID == 1).ToList();

            // The rename happens only on the in-memory object, so it changes just the row that is
            // inserted into the target. No update is sent back to demo5.
            Seller.FirstOrDefault().name = dbname;

            // Takes up to five rows each of support, picture and info entries that belong to
            // seller 1.
            var SellerSupport = mobileFsql.Select<SellerSupport>().Where(a => a.SellerID == 1).Limit(5).ToList();
            var SellerPics = mobileFsql.Select<SellerPics>().Where(a => a.SellerID == 1).Limit(5).ToList();
            var SellerInfos = mobileFsql.Select<SellerInfos>().Where(a => a.SellerID == 1).Limit(5).ToList();
            // Takes user 1 and every address linked to user 1, with no limit on the address count.
            var MiniUsers = mobileFsql.Select<MiniUsers>().Where(a => a.ID == 1).ToList();

            var MiniUsersAddres = mobileFsql.Select<MiniUsersAddres>().Where(a => a.MiniUserID == 1).ToList();

            // IgnoreColumns(ID) lets the target assign new keys. Foreign-key values such as
            // SellerID and MiniUserID are copied unchanged as 1.
            fsql.Insert(Seller).IgnoreColumns(a=>a.ID).ExecuteAffrows();

            fsql.Insert(SellerSupport).IgnoreColumns(a => a.ID).ExecuteAffrows();
            fsql.Insert(SellerPics).IgnoreColumns(a => a.ID).ExecuteAffrows();
            fsql.Insert(SellerInfos).IgnoreColumns(a => a.ID).ExecuteAffrows();
            fsql.Insert(MiniUsers).IgnoreColumns(a => a.ID).ExecuteAffrows();

            fsql.Insert(MiniUsersAddres).IgnoreColumns(a => a.ID).ExecuteAffrows();

        }


        //获得SQLserver版本
        public int GetSqlVersion(IFreeSql fsql)
        {
            // Reaches into FreeSql internals: a Select is cast to Select0Provider to read
            // _commonUtils, which is then cast to SqlServerUtils. For any other provider the `as`
            // gives null and reading ServerVersion throws a NullReferenceException, so callers
            // must pass a SQL Server instance.
            var ss = (fsql.Select<object>() as FreeSql.Internal.CommonProvider.Select0Provider);
            var provider = ss._commonUtils as FreeSql.SqlServer.SqlServerUtils;

            return provider.ServerVersion;
        }

        /// <summary>
        /// Runs a raw statement only when the instance is SQL Server; for other providers it does
        /// nothing. Errors are never rethrown. An exception whose HResult equals the listed
        /// constant goes to the statement handler, and every other exception goes to the upgrade
        /// handler; both receive the connection string.
        /// </summary>
        public void ExecuteNonQuery(IFreeSql fsql, string query)
        {

            try
            {
                if (fsql.Ado.DataType == DataType.SqlServer) fsql.Ado.ExecuteNonQuery(query);
            }
            catch (Exception ex)
            {
                if (ex.HResult == -2146233088)
                {
                    connectorErrHadle.errHadle执行语句(fsql.Ado.ConnectionString, ex, "ExecuteNonQuery");
                }
                else
                {
                    connectorErrHadle.errHadle升级POS数据库(fsql.Ado.ConnectionString, ex, "ExecuteNonQuery");
                }
                
            }

        }

        /// <summary>
        /// Same branching as the overload above, but it finds the instance by name and passes the
        /// raw dbname to the handlers. ib.Get sits outside the try, so a failed lookup reaches the
        /// caller.
        /// </summary>
        public void ExecuteNonQuery(string dbname, string query)
        {
            string cx = dbname
                .Replace(":", "")
                .Replace(",", "")
                .Replace(".", "")
                .Replace("*", "");

            var fsql = ib.Get(cx);
            try
            {
                if (fsql.Ado.DataType == DataType.SqlServer) fsql.Ado.ExecuteNonQuery(query);

            }
            catch (Exception ex)
            {
                if (ex.HResult == -2146233088)
                {
                    connectorErrHadle.errHadle执行语句(dbname, ex, "ExecuteNonQuery");

                }
                else
                {
                    connectorErrHadle.errHadle升级POS数据库(dbname, ex, "ExecuteNonQuery");
                }

            }

        }


        /// <summary>
        /// Executes a parameterised statement. Unlike the ExecuteNonQuery overloads, it does not
        /// branch on HResult.
        /// </summary>
        public void CommandFluent(string dbname, string query, object parms = null)
        {
            string cx = dbname
                .Replace(":", "")
                .Replace(",", "")
                .Replace(".", "")
                .Replace("*", "");

            var fsql = ib.Get(cx);

            try
            {
                // The parms argument is passed on, and a failed command goes to the statement
                // handler.
                if (fsql.Ado.DataType == DataType.SqlServer) fsql.Ado.CommandFluent(query, parms).ExecuteNonQuery();

            }
            catch (Exception ex)
            {
                connectorErrHadle.errHadle执行语句(dbname, ex, "CommandFluent");
            }

        }


        #endregion


        //连接zaku
        public IFreeSql ib连接zaku() => ib连接数据("zaku,demo");




        #region Sage 数据库

        /// <summary>
        /// Register-or-retry: if the key is absent or its instance is null, the builder is
        /// registered and the instance returned. After any exception, registration is tried once
        /// more; a second failure returns null without logging, so callers must handle null.
        /// </summary>
        public IFreeSql ib连接Sage()
        {
            //返回对象的 key 值，必须唯一，缓存失效时重新创建对象
            string key = "sageWzsc";
            try
            {
                if (!ib.Exists(key) || ib.Get(key) == null)
                    ib.TryRegister(key, () => 初始化Sage());
                return ib.Get(key);
            }
            catch (Exception ex)
            {
                try
                {
                    ib.TryRegister(key, () => 初始化Sage());
                    return ib.Get(key);
                }
                catch (Exception exc)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Builds a new SQL Server instance for the sagex3 catalog. Each call makes a separate
        /// pool; caching is done by ib连接Sage.
        /// </summary>
        public IFreeSql 初始化Sage()
        {


             string sageserver =configuration.GetValue("SageServerTest",configuration.GetValue("SageServer", 主机("203.0.113.10") + ",50216"));
            // The server is read from SageServerDebug, then SageServer, and finally falls back to
            // the address from 主机 with ",50216" appended as the port.
            sageserver = configuration.GetValue("SageServerDebug", configuration.GetValue("SageServer", 主机("203.0.113.10") + ",50216"));
            int poolsize = 1;
            // The minimum pool size of 1 keeps one connection open. The connection lifetime of 15
            // is in seconds and limits how long a returned connection may stay pooled.
            string connectionString = "Data Source="+ sageserver + ";Initial Catalog=sagex3;Persist Security Info=True;User ID=sa;Password=YOUR_PASSWORD;"+ "min pool size="+ poolsize+ ";connection lifetime=15";

            // The monitor logs each command's text before it runs. None-parameter mode writes
            // values into the SQL as literals instead of sending parameters.
            var fsqlsage = new FreeSqlBuilder()
                        .UseConnectionString(DataType.SqlServer, connectionString)
                        .UseMonitorCommand(
                       cmd => Ultis.Log("\r\n SQL==> \r\n" + cmd.CommandText)
                        )      //监听SQL命令对象，在执行前
                        .UseNoneCommandParameter(true) //是否使用none模式，无全局参数化化
                        .Build();
           

            return fsqlsage;
        }




        #endregion


        #region vpc3330TestDB 测试数据库

        /// <summary>
        /// Same register-or-retry pattern as ib连接Sage, except that a second failure is logged
        /// before null is returned.
        /// </summary>
        public IFreeSql ib连接vpc3330TestDB()
        {
            //返回对象的 key 值，必须唯一，缓存失效时重新创建对象
            string key = "vpc3330TestDB";
            try
            {
                if (!ib.Exists(key) || ib.Get(key) == null)
                    ib.TryRegister(key, () => 初始化vpc3330TestDB());
                return ib.Get(key);
            }
            catch (Exception ex)
            {
                try
                {
                    ib.TryRegister(key, () => 初始化vpc3330TestDB());
                    return ib.Get(key);
                }
                catch (Exception exc)
                {
                    Ultis.Log("\r\n vpc3330TestDB ==> \r\n" + exc.ToString());
                    return null;
                }
            }
        }

        public IFreeSql 初始化vpc3330TestDB()
        {
            // A MySQL pool on port 3306 with SSL off and at most two connections, so no more than
            // two queries on this pool can hold connections at once.
            string connectionString = $"data source={主机("testdb-host.example")};port=3306;user id=testdb;password=YOUR_PASSWORD;initial catalog=testdb;charset=utf8;sslmode=none;max pool size=2"; 

            // Uses the same builder settings as the Sage pool, with a MySQL provider.
            var fsqlsage = new FreeSqlBuilder()
                        .UseConnectionString(DataType.MySql, connectionString)
                        .UseMonitorCommand(
                       cmd => Ultis.Log("\r\n SQL==> \r\n" + cmd.CommandText)
                        )      //监听SQL命令对象，在执行前
                        .UseNoneCommandParameter(true) //是否使用none模式，无全局参数化化
                        .Build();


            return fsqlsage;
        }




        #endregion


        #region vpc3330Britelix 测试数据库 Britelix 

        /// <summary>
        /// Same register-or-retry pattern; this pool serves the Britelix client and product lists.
        /// </summary>
        public IFreeSql ib连接vpc3330Britelix()
        {
            //返回对象的 key 值，必须唯一，缓存失效时重新创建对象
            string key = "vpc3330Britelix";
            try
            {
                if (!ib.Exists(key) || ib.Get(key) == null)
                    ib.TryRegister(key, () => 初始化vpc3330Britelix());
                return ib.Get(key);
            }
            catch (Exception ex)
            {
                try
                {
                    ib.TryRegister(key, () => 初始化vpc3330Britelix());
                    return ib.Get(key);
                }
                catch (Exception exc)
                {
                    return null;
                }
            }
        }

        public IFreeSql 初始化vpc3330Britelix()
        {
            // Britelix.Res.BritelixCon builds the connection string from the host returned by 主机,
            // the database name, the user and the password.
            string connectionString = Britelix.Res.BritelixCon(主机("app1.example"),"britelix","britelix", "YOUR_PASSWORD");
               

            // A MySQL instance that logs its commands and does not parameterise;
            // ib连接vpc3330Britelix caches it.
            var fsqlsage = new FreeSqlBuilder()
                        .UseConnectionString(DataType.MySql, connectionString)
                        .UseMonitorCommand(
                       cmd => Ultis.Log("\r\n SQL==> \r\n" + cmd.CommandText)
                        )      //监听SQL命令对象，在执行前
                        .UseNoneCommandParameter(true) //是否使用none模式，无全局参数化化
                        .Build();


            return fsqlsage;
        }



        /// <summary>
        /// Same register-or-retry pattern for the restaurant database that feeds
        /// BritelixProductRes.
        /// </summary>
        public IFreeSql ib连接vpc3330DalsaVex()
        {
            //返回对象的 key 值，必须唯一，缓存失效时重新创建对象
            string key = "vpc3330DalsaVex";
            try
            {
                if (!ib.Exists(key) || ib.Get(key) == null)
                    ib.TryRegister(key, () => 初始化vpc3330DalsaVex());
                return ib.Get(key);
            }
            catch (Exception ex)
            {
                try
                {
                    ib.TryRegister(key, () => 初始化vpc3330DalsaVex());
                    return ib.Get(key);
                }
                catch (Exception exc)
                {
                    return null;
                }
            }
        }

        public IFreeSql 初始化vpc3330DalsaVex()
        {
            // Same helper as the Britelix pool, but with a different database and user.
            string connectionString = Britelix.Res.BritelixCon(主机("app1.example"), "dalsavextaurant", "dalsavextodbc", "YOUR_PASSWORD");


            // Cached by ib连接vpc3330DalsaVex under its own key.
            var fsqlsage = new FreeSqlBuilder()
                        .UseConnectionString(DataType.MySql, connectionString)
                        .UseMonitorCommand(
                       cmd => Ultis.Log("\r\n SQL==> \r\n" + cmd.CommandText)
                        )      //监听SQL命令对象，在执行前
                        .UseNoneCommandParameter(true) //是否使用none模式，无全局参数化化
                        .Build();


            return fsqlsage;
        }


        #endregion


        #region 多选 产品客户




        #region 产品客户


        /// <summary>
        /// Every read runs a query and loads the whole Client table; nothing is cached, so two
        /// reads send two queries. If the connector returns null, the read throws.
        /// </summary>
        public List<cyveliav6.Client> szClient
        {
            get => ib连接vpc3330TestDB().Select<cyveliav6.Client>().ToList() as List<cyveliav6.Client>;
        }

        public List<ProductsImport> szProduct
        {
            // ToList<ProductsImport> maps each Merchandise row onto ProductsImport by matching
            // member names.
            get => ib连接vpc3330TestDB().Select<cyveliav6.Merchandise>().ToList<ProductsImport>() as List<ProductsImport>;
        }

        #endregion


        #region Bohao产品客户

        public List<cliente> BritelixClient
        {
            // Loads every cliente row from the Britelix pool on each read.
            get => ib连接vpc3330Britelix().Select<cliente>().ToList() as List<cliente>;
        }



        public List<ProductsImport> BritelixProduct
        {
            // Maps ArticuloLite rows onto ProductsImport, in the same shape as szProduct, so
            // callers can switch the product source.
            get => ib连接vpc3330Britelix().Select<ArticuloLite>().ToList<ProductsImport>() as List<ProductsImport>;
        }

        #endregion

        #region RestaurantProducts


        public List<ProductsImport> BritelixProductRes
        {
            // Same ProductsImport projection as the other product lists, but sourced from
            // ProductsDalsaVex in the DalsaVex pool.
            get => ib连接vpc3330DalsaVex().Select<ProductsDalsaVex>().ToList<ProductsImport>() as List<ProductsImport>;
        }

        #endregion




        #endregion







        #region 解决数据库问题


        //备份数据库
        public string 备份商品表(string dbname)
        {
            // The name ends in a 14-digit timestamp to the second. Two calls in the same second
            // make the same name, and SELECT INTO then fails because the table exists; that error
            // goes to the handler.
            string BUrl = "Products_Bak_" + System.DateTime.Now.ToString("yyyyMMddHHmmss");
            // SELECT INTO creates and fills the copy in one statement, and only on SQL Server. The
            // name is returned even when the copy failed, because ExecuteNonQuery swallows errors.
            ExecuteNonQuery(dbname, "SELECT * INTO " + BUrl + " FROM Products");
            return BUrl;       
        }

        //历史问题,商品类别没按父类查询
        public string 类别已删除的商品(string dbname)
        {
            string cx = dbname
            .Replace(":", "")
            .Replace(",", "")
            .Replace(".", "")
            .Replace("*", "");


            var fsql = ib.Get(cx);
            // Finds products whose categories navigation is null and groups them by CategoryID,
            // giving one entry per distinct ID.
            var buses = fsql.Select<ProductsLite>().Where(a => a.categories == null).GroupBy(a => a.CategoryID).ToList(a => new { a.Key.Value });

            // For example, IDs 3 and 7 give "3,7", and no matches give an empty string.
            return string.Join(",", buses.Select(a => a.Value));
        }

        //初始化
        public void 设置默认值(string dbname, DataType DataType)
        {
            // Default constraints are added only when the DataType argument is SQL Server;
            // ExecuteNonQuery also checks the instance's own provider.
            if (DataType == FreeSql.DataType.SqlServer)
            {


                // 添加默认值 builds the statement text. Each call runs alone and its errors are caught,
                // so one failed default does not stop the ones after it.
                ExecuteNonQuery(dbname, 添加默认值("Categories", "CategoryParentID", "0"));
                ExecuteNonQuery(dbname, 添加默认值("CategoriesParents", "Hide", "false"));

                ////////////////config表
                ExecuteNonQuery(dbname, 添加默认值("Config", "ProductionRecord", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "FeePaymentRecord", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "SalesRecord", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Config", "webaut", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "EditProduct", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Config", "EditCustomer", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority_Vouchers", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Config", "OrderList", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportDay", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportMonth", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportHide", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "CustomerPay", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Config", "DelDB", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "Config", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Config", "User_hide", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority1", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority2", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority3", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority4", "0"));

                ////////////////产品表

                ExecuteNonQuery(dbname, 添加默认值("Products", "UnitPrice", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnPurchase", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnOrder", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsInStock", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit2nd", "1"));

                
                ExecuteNonQuery(dbname, 添加默认值("Products", "Discount", "0"));
                // Products.Tax defaults to 0.21, while the NULL backfill below sets Tax to 0.
                ExecuteNonQuery(dbname, 添加默认值("Products", "Tax", "0.21"));
                // This one targets the Purchase table, not Products.
                ExecuteNonQuery(dbname, 添加默认值("Purchase", "TaxInclude", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "PricePurchase", "0"));


                ExecuteNonQuery(dbname, 添加默认值("Products", "SupplierID", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "CategoryID", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Products", "Option1", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Products", "MarketingNO", "0"));
             

                ////////////////小程序
                ExecuteNonQuery(dbname, 添加默认值("MiniOrders", "ReqTotal", "0"));
                ExecuteNonQuery(dbname, 添加默认值("MiniOrderDetails", "Tax", "0"));
                ExecuteNonQuery(dbname, 添加默认值("MiniOrders", "Req", "false"));
                ExecuteNonQuery(dbname, 添加默认值("MiniUsersAddres", "Req", "false"));
                ExecuteNonQuery(dbname, 添加默认值("Suppliers", "size", "0"));
                ExecuteNonQuery(dbname, 添加默认值("StockName", "StockZoneID", "1"));
                ExecuteNonQuery(dbname, 添加默认值("TaskList", "Format", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Orders", "TaxInclude", "1"));


                // These table names are bracketed because they contain spaces.
                ExecuteNonQuery(dbname, 添加默认值("[Order Details]", "Option1", "0"));
                ExecuteNonQuery(dbname, 添加默认值("[Purchase Details]", "Option1", "0"));


            }

            // Customer defaults depend only on IsResVer, not on the DataType branch, but
            // ExecuteNonQuery still runs them only on SQL Server.
            if (IsResVer == false)
            {
                ////////////////客户表
                ExecuteNonQuery(dbname, 添加默认值("Customers", "ConsumerOnOrder", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "ConsumerOnPurchase", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "Discount", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "PayDays", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "Prepaid", "0"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "Order", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "TaxType", "0"));

                ExecuteNonQuery(dbname, 添加默认值("Customers", "PriceType", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "app", "0"));


                ExecuteNonQuery(dbname, 添加默认值("Customers", "SellerID", "1"));
                ExecuteNonQuery(dbname, 添加默认值("Customers", "CusGroup", "1"));
            }







            ////////////////设为0


            ExecuteNonQuery(dbname, "update Products set PricePurchase=0 where PricePurchase is null;");
            // A default constraint only fills columns left out of new inserts, so existing NULLs
            // are set by these updates.
            ExecuteNonQuery(dbname, "update Products set Tax=0 where Tax is null;");
            ExecuteNonQuery(dbname, "update Products set Discount=0 where Discount is null;");
            ExecuteNonQuery(dbname, "update Products set UnitsInStock=0 where UnitsInStock is null;");
            ExecuteNonQuery(dbname, "update Products set UnitsOnOrder=0 where UnitsOnOrder is null;");
            ExecuteNonQuery(dbname, "update Products set UnitsOnPurchase=0 where UnitsOnPurchase is null;");
            ExecuteNonQuery(dbname, "update Products set SupplierID=1 where SupplierID is null;");
            // Zero also counts as missing for the two quantity columns, so both NULL and 0 become
            // 1.
            ExecuteNonQuery(dbname, "update Products set QuantityPerUnit2nd=1 where QuantityPerUnit2nd is null or QuantityPerUnit2nd =0;");
            ExecuteNonQuery(dbname, "update Products set QuantityPerUnit=1 where QuantityPerUnit is null or QuantityPerUnit = 0;");




            ////////////////选项0

            ExecuteNonQuery(dbname, "update [Order Details] set [Option1]=0 where [Option1] is null;");
            // Option1 NULLs are set to 0 in the detail tables and in Products.
            ExecuteNonQuery(dbname, "update [Purchase Details] set [Option1]=0 where [Option1] is null;");
            ExecuteNonQuery(dbname, "update [Products] set [Option1]=0 where [Option1] is null;");

        }

        /// <summary>
        /// Wraps the two-argument 修复商品表 overload and passes 999 as its second argument.
        /// </summary>
        public void 修复商品表(string ConnectionString)
        {
            try
            {

                // Registers or refreshes the connection for this string before repairing. Any
                // exception here or in the repair goes to the upgrade handler.
                ib连接数据(ConnectionString, null, null, true);

                修复商品表(ConnectionString, 999);


            }
            catch (Exception ek)
            {
                // The connection string is what the upgrade handler receives as the database
                // identifier.
                connectorErrHadle.errHadle升级POS数据库(ConnectionString, ek, "修复商品表");
            }


        }


        #endregion



    }

}
