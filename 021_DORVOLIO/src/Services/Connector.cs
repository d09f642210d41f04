/*
 * Builds and caches FreeSql database handles for SQL Server, SQLite, MySQL and PostgreSQL. It
 * picks the provider from flags or a prefix on the database name and, for SQL Server, assembles
 * the connection string from naming rules. 初始化FreeSql configures the builder, attaches AOP hooks
 * and stores the result in _fsql, which the table sync, import and export methods then read.
 * ib连接数据 registers that factory in the IdleBus under a key derived from the name and, for most
 * names, runs 初次载入连接 to check the schema and start upgrades. Import and export move entity tables
 * to and from JSON text files under the application's base directory.
 */
using DORVOLIO.API;
using DORVOLIO.Model;
using static DORVOLIO.Model.EncryptTools;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using FreeSql;
using FreeSql.Aop;
using FreeSql.SqlServer;
using FreeSql.Sqlite;
using Microsoft.Extensions.Configuration;
using Microsoft.Extensions.Logging;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net.Http;
using System.Reflection;
using System.Text.RegularExpressions;
using System.Threading;
using System.Threading.Tasks;

namespace DORVOLIO.Services
{
    public partial class Connector
    {
        /// <summary>
        /// Holds the handle most recently built by 初始化FreeSql or 初始化SQlite; 导入表, 导出表 and the bulk
        /// sync and backup methods act on it, so one of those initializers must run first.
        /// </summary>
        private IFreeSql _fsql;
        private readonly IConfiguration configuration;
        /// <summary>
        /// Pool of FreeSql instances keyed by the sanitized database name; ib连接数据 registers and
        /// fetches from it, and ib存在 and ib已创建实例 inspect it.
        /// </summary>
        protected IdleBus<IFreeSql> ib;
        protected ILogger<Connector> logger;
        protected IConnectorErrHadle connectorErrHadle;
        /// <summary>
        /// Root folder for the 数据 directory used by import and export; it is set to the application
        /// base directory on first use and then kept.
        /// </summary>
        string initPath;
        /// <summary>
        /// Set by 初次载入连接: true when the TaxType column count came back as 0, and then passed to
        /// 升级POS数据库Unique.
        /// </summary>
        public bool IsResVer { get; set; }
        public int verFinal = 404;
        public Action<string> OnExec;
        public string message;
        public Dbver vers;
        /// <summary>
        /// The configuration is read again later, for the UseMonitorCommand switches and the
        /// RennonoOptions:App name.
        /// </summary>
        public Connector(IdleBus<IFreeSql> ib, ILogger<Connector> logger, IConnectorErrHadle connectorErrHadle, IConfiguration configuration)
        {
            this.ib = ib;
            this.logger = logger;
            this.connectorErrHadle = connectorErrHadle;
            this.configuration = configuration;
            主机设置 = configuration;
        }

        /// <summary>
        /// Each of these getters runs CryptAES.DecryptByAES on every read; PP2011 supplies the sa
        /// password for the PostgreSQL string and for most SQL Server strings.
        /// </summary>
        public static string PP2011
        {
            get
            {
                var crypt = "";
                return CryptAES.DecryptByAES(crypt);
            }
        }

        public static string PP2000
        {
            get
            {
                var crypt = "";
                return CryptAES.DecryptByAES(crypt);
            }
        }

        public static string PP2012
        {
            get
            {
                var crypt = "";
                return CryptAES.DecryptByAES(crypt);
            }
        }
        /// <summary>
        /// Default SQL Server data source, used when the database name matches no more specific
        /// rule.
        /// </summary>
        public static string SS2012
        {
            get
            {//使用加密存储
                var crypt = "<ENCRYPTED_SERVER_ADDRESS>";
                return CryptAES.DecryptByAES(crypt);
            }
        }


        /// <summary>
        /// 注册FreeSql
        /// </summary>
        /// <param name="dbname"></param>
        /// <param name="调试"></param>
        /// <param name="logger"></param>
        /// <returns></returns>
        public IFreeSql 初始化FreeSql(string dbname = "demo", bool 初始化数据 = false, string 连接字串 = null, bool ddns = false, bool isSqlite = false, bool 调试 = false, ILogger logger = null, bool isMysql = false,
            bool isPgsql = false, bool UseMonitorCommand = false, bool IsAutoSyncStructure = false,
            bool 备份数据 = false, Enums.ConnectionFactory ConnectionFactory = Enums.ConnectionFactory.sqlserver, string app = null)
        {
            // The caller's 调试 value is replaced here: only the error handler, the two
            // configuration keys or UseMonitorCommand decide whether SQL is logged.
            调试 = false;
            if (connectorErrHadle.isDebug().HasValue)
            {
                调试 = connectorErrHadle.isDebug().Value;
            }
            // Either configuration key switches command logging on, whatever the error handler
            // answered.
            if (configuration.GetValue<bool>("UseMonitorCommand", false) || configuration.GetValue<bool>("RennonoOptions:UseMonitorCommand", false))
            {
                调试 = true;
            }
            // UseMonitorCommand can only switch logging on, never off.
            调试 = UseMonitorCommand | 调试;

            // Provider label passed to the error handler in the catch block; it stays "SQL" on the
            // SQL Server path.
            var 连接类型 = "SQL";
            try
            {
                var build = new FreeSqlBuilder();
                启动环境();
                // The provider is chosen in this order: SQLite, MySQL, PostgreSQL, each by flag or
                // name prefix, and SQL Server otherwise. For example, "sqlite:shop" becomes
                // "sqlite:shop.db", giving data source "shop.db".
                if (isSqlite || dbname.StartsWith("sqlite:"))
                {
                    if (!dbname.EndsWith(".db") && !dbname.EndsWith(".db3"))
                        dbname += ".db";
                    var sqlitestr = 连接字串 ?? $"data source={dbname.Replace("sqlite:", "")};";
                    build.UseConnectionString(FreeSql.DataType.Sqlite, sqlitestr, typeof(FreeSql.Sqlite.SqliteProvider<>));
                    连接类型 = "sqlite";
                }
                else if (isMysql || dbname.StartsWith("mysql:"))
                {
                    // The name without its prefix is used as the start of the string and the
                    // options are appended directly after it, so that remainder needs its own
                    // trailing semicolon.
                    var mysqlstr = 连接字串 ?? dbname.Replace("mysql:", "") + "charset=utf8; sslmode=none;min pool size=1";
                    build.UseConnectionString(FreeSql.DataType.MySql, mysqlstr, typeof(FreeSql.MySql.MySqlProvider<>));
                    连接类型 = "mysql";
                }
                else if (isPgsql || dbname.StartsWith("pgsql:"))
                {
                    // The name is lower-cased by UseNameConvert, so tables and columns are created
                    // and queried in lower case on PostgreSQL.
                    var pgstr = 连接字串 ?? $"Host={主机("app1.example")};Port=5432;Username=sa;Password={PP2011}; Database={dbname.Replace("pgsql:", "")};Pooling=true;Minimum Pool Size=1";
                    build.UseConnectionString(FreeSql.DataType.PostgreSQL, pgstr).UseNameConvert(FreeSql.Internal.NameConvertType.ToLower);
                    连接类型 = "pgsql";
                }
                else
                {//默认使用 SqlServer 
                    // The application name comes from the argument or configuration, and 建立连接字符串
                    // appends it as app=.
                    app = app ?? configuration.GetValue<string>("RennonoOptions:App");
                    var sqlserver基础连接 = 建立连接字符串(dbname, 连接字串, ddns, 调试, ConnectionFactory, app);
                    var sqlserver基础连接语句 = sqlserver基础连接[0];
                    // Password values are masked before logging; "Password=abc;" is logged as
                    // "Password=***;".
                    logger?.LogInformation("连接字符串: " + Regex.Replace(sqlserver基础连接语句, @"(?i)(password|pwd)\s*=[^;]*", "$1=***"));
                    build.UseConnectionString(FreeSql.DataType.SqlServer, sqlserver基础连接语句, typeof(FreeSql.SqlServer.SqlServerProvider<>));
                }
                if (调试)
                    build.UseMonitorCommand(cmd => Ultis.Log("\r\n SQL==> \r\n" + cmd.CommandText), null);
                // UseNoneCommandParameter(true) makes FreeSql write values into the SQL text
                // instead of sending them as command parameters.
                var fsql = build.UseNoneCommandParameter(true)
                    .Build();
                fsql.UseJsonMap();
                // Every command on this handle gets a 300-second timeout.
                fsql.Aop.CommandBefore += (_, e) => { e.Command.CommandTimeout = 300; };
                fsql.Aop.AuditValue += AuditValue;
                fsql.Aop.ConfigEntity += ConfigEntity;
                fsql.Aop.ConfigEntityProperty += ConfigEntityProperty;
                fsql.Aop.CurdAfter += CurdAfter;
                // _fsql must be assigned before the sync and backup calls below, because they read
                // the field rather than the local variable.
                _fsql = fsql;
                if (初始化数据 || IsAutoSyncStructure)
                {
                    fsql.CodeFirst.IsAutoSyncStructure = true;
                }
                if (初始化数据)
                {
                    同步实体类型到数据库();
                }
                if (备份数据)
                {
                    备份实体表数据();
                }
                return fsql;
            }
            catch (Exception ex)
            {
                // The handler is told which name and provider failed, and the exception is
                // rethrown, so callers such as ib连接数据 still see the failure.
                connectorErrHadle.errHadle连接数据库(dbname, ex, 连接类型);
                throw;
            }
        }

        /// <summary>
        /// 通道当前的GUID赋值
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void AuditValue(object sender, AuditValueEventArgs e)
        {
            // When FreeSql audits a Guid property stored in a string column and its value is the
            // empty Guid, a new id from FreeUtil.NewMongodbId replaces it, so the row gets a
            // generated key.
            if (e.Column.CsType == typeof(System.Guid) && e.Column.Attribute.MapType == typeof(string) && e.Value?.ToString() == System.Guid.Empty.ToString())
                e.Value = FreeUtil.NewMongodbId();
        }

        private void ConfigEntity(object sender, ConfigEntityEventArgs e)
        {

        }

        /// <summary>
        /// 统一配置字段含义
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void ConfigEntityProperty(object sender, ConfigEntityPropertyEventArgs e)
        {
            // Enum properties are stored as int columns. Byte arrays get a provider-specific
            // binary type; other providers, SQLite among them, keep FreeSql's default.
            if (e.Property.PropertyType.IsEnum)
            {
                e.ModifyResult.MapType = typeof(int);
            }
            else if (e.Property.PropertyType == typeof(Byte[]))
            {
                // The event sender is the FreeSql instance, and it is read here only to learn the
                // provider.
                var fsql = sender as IFreeSql;
                switch (fsql.Ado.DataType)
                {
                    case FreeSql.DataType.SqlServer:
                        e.ModifyResult.DbType = "image"; // 如果 Entity 属性定义为 Byte[]
                        break;
                    case FreeSql.DataType.MySql:
                        e.ModifyResult.DbType = "longblob";
                        break;
                    case FreeSql.DataType.PostgreSQL:
                        e.ModifyResult.DbType = "bytea";
                        break;
                }
            }
        }

        private void CurdAfter(object sender, CurdAfterEventArgs e)
        {
            // Only failed operations and those over 20000 ms are logged. A 25000 ms success yields
            // one warning, and a slow failure yields both an error and a warning, each with the
            // thread, entity type, time and SQL.
            if (logger != null)
            {
                var log = $"fsql.Aop : 线程{Thread.CurrentThread.ManagedThreadId}: {e.EntityType.FullName} {e.ElapsedMilliseconds}ms, "
                    + DateTime.Now.ToString() + "," + Environment.NewLine + e.Sql;
                if (e.Exception != null)
                    logger?.LogError(e.Exception, "操作错误 " + log);
                if (e.ElapsedMilliseconds > 20000)
                    logger?.LogWarning($"操作耗时较大 " + log);
            }
        }

        /// <summary>
        /// 连接字符串自定义规则
        /// </summary>
        /// <param name="dbname">数据库名称</param>
        /// <param name="连接字串">自定义连接字符串</param>
        /// <param name="ddns">是否使用内网穿透</param>
        /// <param name="调试"></param>
        /// <returns></returns>
        public static string[] 建立连接字符串(string dbname, string 连接字串 = null, bool ddns = false, bool 调试 = true, Enums.ConnectionFactory ConnectionFactory = Enums.ConnectionFactory.sqlserver, string app = null)
        {
            // Returns two strings: [0] the connection string and [1] the database name the rules
            // resolved to. The user defaults to sa and the password to PP2011.
            var con_userid = "sa";
            var con_dbpass = PP2011;
            // Full-width colons and commas are normalized first, so "ddns：shop，1500" is handled
            // like "ddns:shop,1500".
            dbname = dbname.Replace("：", ":").Replace("，", ",");
            // A ddns prefix is removed and forces the lookup path even when the ddns argument is
            // false.
            if (dbname.StartsWith("ddns:") || dbname.StartsWith("ddns,"))
            {
                dbname = dbname.Replace("ddns:", "").Replace("ddns：", "").Replace("ddns，", "").Replace("ddns,", "");
                ddns = true;
            }
            string connstr;
            if (ddns)
            {
                // The name is read as "user,port,database". For "shop,1500" the server comes from
                // an HTTP lookup for "shop", giving "<reply>\sqlexpress,1500" with catalog
                // "jalvitia".
                var dns = dbname.Split(',');
                //DNS查询 能处理数据库的IP
                var dns_sever = DownloadString($"https://{主机("dvr.example")}/sql/?user=" + dns[0]);
                var dns_port = dns.Length > 1 ? dns[1] : "1433";
                var dns_sever_ip = dns_sever + @"\sqlexpress," + dns_port;
                var dns_database = (dns.Length > 2 && !string.IsNullOrWhiteSpace(dns[2])) ? dns[2] : "jalvitia";
                connstr = $"Data Source={dns_sever_ip};Initial Catalog={dns_database};Persist Security Info=True;MultipleActiveResultSets=true;User ID=sa;Password={PP2011};Connect Timeout=30";
            }
            else if (连接字串 == null)
            {
                // With no explicit string, the checks below run in order and the first match wins;
                // they start from dbname as catalog and from the local express instance for names
                // beginning with "local", else SS2012.
                var dns_database = dbname;
                var dns_sever_ip = dbname.StartsWith("local") ? @".\sqlexpress,1433" : SS2012;//数据库服务器默认位置

                // A name that EncryptTools.IsCode accepts is decrypted into the server address
                // with a fixed catalog; if decryption throws, the defaults set above remain.
                if (EncryptTools.IsCode(dbname))
                {
                    try
                    {
                        dns_sever_ip = CryptAES.DecryptByAES(dbname);
                        dns_database = "jalvitia";
                        con_dbpass = PP2011;//默认数据库密码
                    }
                    catch { }
                }
                else if (dbname.StartsWith("local:"))
                {
                    //local:127.0.0.1,1433,jalvitia,sa,passw0rd
                    dns_sever_ip = dbname.Replace("local:", "");
                    // For "local:db*,1500" the trailing '*' drops the express instance, giving
                    // server "db,1500" and catalog "jalvitia"; without '*' the server would be
                    // "db\sqlexpress,1500". Fields four and five override user and password only
                    // when present and not blank.
                    var dns = dns_sever_ip.Split(',');
                    var dns_port = dns.Length > 1 ? dns[1] : "1433";
                    dns_database = (dns.Length > 2 && !string.IsNullOrWhiteSpace(dns[2])) ? dns[2] : "jalvitia";
                    dns_sever_ip = dns[0].EndsWith("*") ? dns[0].Replace("*", "") + "," + dns_port : dns[0] + @"\sqlexpress," + dns_port;
                    if (dns.Length > 3 && !string.IsNullOrWhiteSpace(dns[3]))
                    {
                        con_userid = dns[3];
                    }
                    if (dns.Length > 4 && !string.IsNullOrWhiteSpace(dns[4]))
                    {
                        con_dbpass = dns[4];
                    }
                }
                else if (dbname.StartsWith("dev_"))
                {
                    // Uses the local default instance on port 1200. The catalog is the part after
                    // "dev_" only if it is longer than one character: "dev_shop" gives "shop",
                    // while "dev_x" keeps "dev_x".
                    dns_sever_ip = @".,1200";//数据库服务器默认位置
                    var n_dns_database = dbname.Replace("dev_", "");
                    if (n_dns_database.Length > 1)
                        dns_database = n_dns_database;
                    con_dbpass = PP2011;//默认数据库密码
                }
                else if (dbname.StartsWith("local"))
                {
                    // Plain local names use SS2012 and drop "local" from the catalog, so
                    // "localshop" gives catalog "shop".
                    dns_sever_ip = SS2012;//数据库服务器默认位置
                    dns_database = dns_database.Replace("local", "");
                }
                else if (dbname.StartsWith("tpv24"))
                {
                    // The server is found by HTTP lookup with port 1200 added, and "tpv24" is
                    // removed from the catalog.
                    dns_sever_ip = DownloadString($"https://{主机("dvr.example")}/sql/?user=tpv24") + ",1200";
                    dns_database = dns_database.Replace("tpv24", "");
                }
                else if (ConnectionFactory.ToString().StartsWith("zaku"))
                {
                    dns_sever_ip = 主机("pos.example");//数据库服务器默认位置
                    con_dbpass = PP2012;
                }
                else if (dbname.StartsWith("zaku,"))
                {
                    var dns = dbname.Split(',');
                    // "zaku,a,b" gives catalog "b" and "zaku,a" gives "a".
                    dns_database = dns.Length > 2 ? dns[2] : dns[1];
                    dns_sever_ip = 主机("pos.example");//数据库服务器默认位置
                    con_dbpass = PP2012;
                }
                // The second returned element then reports the resolved catalog; the ddns and
                // explicit-string paths return the name only after prefix stripping.
                dbname = dns_database;

                connstr = $"Data Source={dns_sever_ip};Initial Catalog={dns_database};Persist Security Info=True;MultipleActiveResultSets=true;User ID={con_userid};Password={con_dbpass};Connect Timeout=30";
            }
            else
            {
                connstr = 连接字串;
            }
            // Pool settings are appended to every result, including caller-supplied strings.
            connstr += ";connection lifetime=15;max pool size=1000;min pool size=1";
            if (!string.IsNullOrWhiteSpace(app))
            {
                connstr += ";app=" + app;
            }
            return new string[] { connstr, dbname };
        }

        /// <summary>
        /// 启动HTTP访问获取网页TEXT
        /// </summary>
        /// <param name="address"></param>
        /// <returns></returns>
        public static string DownloadString(string address)
        {
            using (HttpClient wc = new())
            {
                // Waits synchronously for the whole response body and disposes the client
                // afterwards.
                var r = wc.GetStringAsync(address).Result;
                return r;
            }
        }

        /// <summary>
        /// 启动HTTP访问获取网页TEXT
        /// </summary>
        /// <param name="address"></param>
        /// <returns></returns>
        public async static Task<string> DownloadStringAsync(string address, bool output = false)
        {
            HttpClient wc = new();
            // Optionally writes the reply to the log before returning it.
            var reply = await wc.GetStringAsync(address);
            if (output)
            {
                Ultis.Log(reply);
            }
            return reply;
        }

        /// <summary>
        /// 注册单体SQlite
        /// </summary>
        /// <param name="dbname"></param>
        /// <param name="初始化数据"></param>
        /// <returns></returns>
        public IFreeSql 初始化SQlite(string dbname, bool 初始化数据 = false)
        {
            // The file is dbname plus ".db". This builder always auto-syncs structure and logs
            // every command, and 初始化数据 also reloads every entity table from its init file.
            var 连接字串 = "data source=" + dbname + ".db;Pooling=true;Max Pool Size=10";
            var fsql = new FreeSqlBuilder()
                   .UseConnectionString(FreeSql.DataType.Sqlite, 连接字串, typeof(SqliteProvider<>))
                   .UseAutoSyncStructure(true)
                   .UseMonitorCommand(cmd => Ultis.Log("\r\n SQL==> \r\n" + cmd.CommandText))
                   .UseNoneCommandParameter(true)
                   .Build();
            _fsql = fsql;
            if (初始化数据)
            {
                fsql.CodeFirst.IsAutoSyncStructure = true;
            }
            if (初始化数据)
            {
                同步实体类型到数据库();
            }
            return fsql;
        }

        public void 同步实体类型到数据库()
        {
            // For each entity class in the DORVOLIO.API assembly, the table structure is synced
            // and then 导入表<T>(true) is called by reflection, which clears the table and reloads it
            // if an init file exists. A failing table is logged and the loop goes on.
            var mi = this.GetType().GetMethod("导入表");
            GetTypes("DORVOLIO.Models.Entity.", "DORVOLIO.API").ForEach(x =>
            {
                try
                {
                    Ultis.Log("同步表" + x.Name);
                    _fsql.CodeFirst.SyncStructure(x);
                    var gm = mi.MakeGenericMethod(x);
                    gm.Invoke(this, new object[] { true });
                }
                catch (Exception ex)
                {
                    Ultis.Log("同步表 " + x.Name + " Err" + ex.Message);
                }
            });

        }

        /// <summary>
        /// 备份实体表数据到文件
        /// </summary>
        public void 备份实体表数据()
        {
            // Same type list as the sync, calling 导出表<T> for each; failures are logged per table.
            var mi = this.GetType().GetMethod("导出表");
            GetTypes("DORVOLIO.Models.Entity.", "DORVOLIO.API").ForEach(x =>
            {
                try
                {
                    Ultis.Log("备份表" + x.Name);
                    var gm = mi.MakeGenericMethod(x);
                    gm.Invoke(this, null);
                }
                catch (Exception ex)
                {
                    Ultis.Log("备份表 " + x.Name + " Err : " + ex.Message);
                }
            });

        }

        /// <summary>
        /// Imports a fixed list of tables without clearing them, so rows in the files are added to
        /// existing rows.
        /// </summary>
        public void 恢复数据()
        {
            导入表<ConfigWeb>();
            导入表<TransString>();
            导入表<configLocal>();
            导入表<ProductsLite>();
            导入表<Employees>();
            导入表<EmployeeTitle>();
            导入表<StringK>();
            导入表<StockName>();
            导入表<ColorK>();
            导入表<TagColor>();
            导入表<ConfigLite>();
            导入表<CategoriesLite>();
            导入表<SuppliersLite>();
            导入表<CustomersLite>();
            Ultis.Log("导入完成");
        }

        /// <summary>
        /// Exports the same fixed list of tables that 恢复数据 imports.
        /// </summary>
        public void 备份数据()
        {
            导出表<ConfigWeb>();
            导出表<TransString>();
            导出表<configLocal>();
            导出表<ProductsLite>();
            导出表<Employees>();
            导出表<EmployeeTitle>();
            导出表<StringK>();
            导出表<StockName>();
            导出表<ColorK>();
            导出表<TagColor>();
            导出表<ConfigLite>();
            导出表<CategoriesLite>();
            导出表<SuppliersLite>();
            导出表<CustomersLite>();
            Ultis.Log("导出完成");
        }


        public void 导入表<T>(bool 清空表 = false) where T : class
        {
            // Reads 数据/init/<TypeName>.txt as a JSON array of T; if the file is missing, nothing
            // happens.
            var fileName = typeof(T).Name;
            initPath = initPath ?? AppDomain.CurrentDomain.BaseDirectory;

            var path = Path.Combine(initPath, "数据", "init", fileName + ".txt");
            if (!File.Exists(path))
                return;
            var initText = File.ReadAllText(path);
            var 初始化Items = new List<T>();
            var objs = (List<T>)JsonToObject(initText, 初始化Items);
            // The insert is prepared before any clearing. With 清空表 the structure is synced and all
            // rows deleted first, and InsertIdentity keeps the identity values from the file.
            var tt = _fsql.Insert<T>().AppendData(objs);
            if (清空表)
            {
                _fsql.CodeFirst.SyncStructure<T>();
                var r = _fsql.Delete<T>().Where("1=1").ExecuteAffrows();
                Ultis.Log($"清空表 {fileName} 记录 {r}");
                tt.InsertIdentity();
            }
            var tr = tt.ExecuteAffrows();
            Ultis.Log($"【导入表 {fileName}】记录 {tr}");
        }

        /// <summary>
        ///  对象转json字符串
        /// </summary>
        /// <param name="obj">需要转换的对象</param>
        /// <returns></returns>
        public static string ObjectToJson(Object obj)
        {
            return JsonConvert.SerializeObject(obj);
        }

        /// <summary>
        /// json字符串转化为泛型集合
        /// </summary>
        /// <param name="jsonString">json字符串</param>
        /// <param name="obj">泛型对象</param>
        /// <returns></returns>
        public static Object JsonToObject(string jsonString, Object obj)
        {
            // Only the runtime type of obj matters: it sets the target type, and the object itself
            // is not filled.
            return JsonConvert.DeserializeObject(jsonString, obj.GetType());
        }

        public static void WriteLine(string text, ConsoleColor backgroundColor)
        {
            try
            {
                // Saves the current colors and restores them before the newline. Yellow and
                // DarkGreen backgrounds get white text. If the console throws, the text goes to
                // Debug output instead.
                var BackgroundColor = Console.BackgroundColor;
                var ForegroundColor = Console.ForegroundColor;
                Console.BackgroundColor = backgroundColor;
                switch (backgroundColor)
                {
                    case ConsoleColor.Yellow:
                        Console.ForegroundColor = ConsoleColor.White;
                        break;
                    case ConsoleColor.DarkGreen:
                        Console.ForegroundColor = ConsoleColor.White;
                        break;

                    default:
                        break;
                }
                Console.Write(text);
                Console.BackgroundColor = BackgroundColor;
                Console.ForegroundColor = ForegroundColor;
                Console.WriteLine();
            }
            catch
            {
                try
                {
                    Debug.WriteLine(text);
                }
                catch
                {
                }
            }
        }
        public static List<Type> GetTypes(string amespaceName = "DORVOLIO.Models.Entity.", string assemblyString = null)
        {
            List<Type> lstType = new List<Type>();
            try
            {
                // Picks classes whose full name starts with the prefix, from the executing
                // assembly or the named one. The trailing dot in the default excludes sibling
                // namespaces, and a load failure yields an empty list.
                var lstType2 = assemblyString == null ? Assembly.GetExecutingAssembly().GetTypes().Where(a => a.IsClass && a.FullName.StartsWith(amespaceName)).ToList() : Assembly.Load(assemblyString).GetTypes().Where(a => a.IsClass && a.FullName.StartsWith(amespaceName)).ToList();  //加载程序集（dll文件 的所有类文件  
                lstType.AddRange(lstType2);
            }
            catch (Exception)
            {
            }
            return lstType;
        }

        /// <summary>
        /// 数据导出
        /// </summary>
        /// <typeparam name="T"></typeparam>
        public void 导出表<T>() where T : class
        {
            initPath = initPath ?? AppDomain.CurrentDomain.BaseDirectory;
            // Files go to 数据/备份/<yyyy-MM-dd>/<TypeName>.txt, so a second export on the same day
            // overwrites the earlier file.
            var dirpath = Path.Combine(initPath, "数据", "备份", DateTime.Now.ToString("yyyy-MM-dd"));

            if (!Directory.Exists(dirpath))
                Directory.CreateDirectory(dirpath);

            var dy = GetItems<T>(_fsql);
            // Empty tables produce no file.
            if (dy.Count == 0)
                return;
            var 匹配成功的DESC = ObjectToJson(dy);
            var fileName = typeof(T).Name;
            File.WriteAllText(Path.Combine(dirpath, fileName + ".txt"), 匹配成功的DESC);
        }

        private List<T> GetItems<T>(IFreeSql _fsql) where T : class
        {

            // Loads the whole table into memory.
            var rvs = _fsql.Select<T>().ToList();
            return rvs;
        }

        public static void 启动环境()
        {
            // Logs the full path of the running executable.
            Ultis.Log($"启动路径 : {Process.GetCurrentProcess().MainModule.FileName}");
        }

        public IFreeSql freeSqlSqlserver连接(string connstr)
        {
            // Builds a separate SQL Server handle that is not stored in _fsql or the pool and has
            // none of the AOP hooks above.
            var fsql = new FreeSqlBuilder()
               .UseConnectionString(FreeSql.DataType.SqlServer, connstr + ";min pool size=1;connection lifetime=15", typeof(SqlServerProvider<>))
               .UseNoneCommandParameter(true)
               .Build();
            return fsql;
        }

        public bool 检测连接(IFreeSql fsql)
        {
            return fsql.Ado.TestSqlConnection();
        }

        public bool ib存在(string dbnameSin)
        {
            try
            {
                // True only when the key is registered and Get returns an instance; any exception
                // is reported as false.
                return (!ib.Exists(dbnameSin) || ib.Get(dbnameSin) == null) ? false : true;
            }
            catch (Exception)
            {
                return false;
            }

        }

        public int ib已创建实例() => ib.UsageQuantity;
        /// <summary>
        /// 从数据库底层初始化数据
        /// </summary>
        /// <param name="dbname"></param>
        /// <returns></returns>
        public IFreeSql ib连接数据(string dbname, string ConnectionString = null, string realdbname = null, bool notUpdateDB = false)
        {
            // realdbname takes precedence; if both names are null, "demo5" is used.
            dbname = realdbname ?? dbname ?? "demo5";
            // The pool key drops ':', ',', '.' and '*': "local:db,1433" becomes "localdb1433", so
            // names differing only in these characters share one instance.
            var dbnameSin = dbname.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "");
            try
            {
                // An instance already in the pool is returned without running the upgrade check
                // again.
                if (ib.Exists(dbnameSin) && ib.Get(dbnameSin) != null)
                    return ib.Get(dbnameSin);
                else
                {
                    // The factory runs 初始化FreeSql when the instance is first needed; every name
                    // except sqlite and mysql ones, pgsql included, then goes through 初次载入连接.
                    ib.TryRegister(dbnameSin, () => 初始化FreeSql(dbname, false, ConnectionString));
                    var fsql = ib.Get(dbnameSin);
                    return dbname.StartsWith("sqlite") || dbname.StartsWith("mysql") ? fsql : 初次载入连接(dbname, fsql, notUpdateDB);
                }
            }
            catch (Exception)
            {
                try
                {
                    // Repeats the same registration once; if that also fails, the handler is
                    // notified and null is returned.
                    ib.TryRegister(dbnameSin, () => 初始化FreeSql(dbname, false, ConnectionString));
                    var fsql = ib.Get(dbnameSin);
                    return dbname.StartsWith("sqlite") || dbname.StartsWith("mysql") ? fsql : 初次载入连接(dbname, fsql, notUpdateDB);
                }
                catch (Exception exxx)
                {
                    connectorErrHadle.errHadle升级POS数据库(dbname, exxx, "ib连接数据");
                    return null;
                }
            }
        }

        /// <summary>
        /// 初次链接数据，开启补丁检测
        /// </summary>
        /// <param name="fsql"></param>
        /// <param name="dbname"></param>
        /// <returns></returns>
        public IFreeSql 初次载入连接(string dbname, IFreeSql fsql, bool notUpdateDB = false)
        {
            // notUpdateDB skips all version checks and upgrades.
            if (notUpdateDB)
                return fsql;
            var ver = (object)"0";
            try
            {
                // On SQL Server, apart from the listed names, a TaxType column count of 0 sets
                // IsResVer and skips 升级POS数据库; 升级POS数据库Unique then runs either way. Other
                // providers skip the query, so ver stays "0" and 升级POS数据库Unique gets true.
                if (fsql.Ado.DataType == FreeSql.DataType.SqlServer && !new[] { "1member", "1member2", "freepos.es.ids", "MessageService" }.Contains(dbname))
                {
                    ver = fsql.Ado.ExecuteScalar("select count(*) from sys.columns where object_name(object_id)='String' and name='TaxType'");
                    IsResVer = ver.ToInt() == 0;
                    if (!IsResVer)
                        升级POS数据库(dbname);
                    升级POS数据库Unique(dbname, IsResVer);
                }
                else if (!new[] { "1member", "1member2", "freepos.es.ids", "MessageService" }.Contains(dbname))
                    升级POS数据库Unique(dbname, ver.ToInt() == 0);
                return fsql;
            }
            catch (Exception exyu)
            {
                connectorErrHadle.errHadle连接数据库(dbname, exyu, "初次载入连接");
                // After a failure, both upgrades run with the flag taken from whatever ver holds;
                // exceptions thrown here reach the caller.
                IsResVer = ver.ToInt() == 0;
                升级POS数据库(dbname);
                升级POS数据库Unique(dbname, IsResVer);
                return fsql;
            }
        }
    }
}
