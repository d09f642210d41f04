// Stands in for FreeSql's IFreeSql object: connections by DataType (SqlServer through
// System.Data.SqlClient, Sqlite through Microsoft.Data.Sqlite on the system's libsqlite3, MySql
// through MySqlConnector, PostgreSQL through Npgsql), handed on to linq2db for the queries.
using System;
using System.Collections.Generic;
using System.Data.Common;
using System.Diagnostics;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using System.Threading;
using FreeSql.Aop;
using FreeSql.Internal;
using LinqToDB;
using LinqToDB.Data;
using LinqToDB.DataProvider;
using LinqToDB.Interceptors;
using LinqToDB.Mapping;

namespace FreeSql
{
    internal class FreeSqlImpl : IFreeSql
    {
        internal readonly DataType Type;
        internal readonly string ConnectionString;
        internal readonly NameConvertType NameConvert;
        internal readonly bool NoneCommandParameter;
        internal bool JsonMap;
        internal readonly AopImpl AopImpl = new AopImpl();
        internal readonly Mapper Mapper;
        readonly AdoImpl _ado;
        readonly CodeFirstImpl _codeFirst;
        readonly IDataProvider _provider;
        readonly DataOptions _options;
        readonly Func<DbConnection> _factory;
        readonly ThreadLocal<DataConnection> _transaction = new ThreadLocal<DataConnection>();
        internal int InUse;
        static bool _sqliteReady;

        public FreeSqlImpl(FreeSqlBuilder b)
        {
            Type = b.DataType;
            ConnectionString = b.ConnectionString;
            NameConvert = b.NameConvert;
            NoneCommandParameter = b.NoneCommandParameter;
            AopImpl.Sender = this;
            Mapper = new Mapper(this);
            _ado = new AdoImpl(this);
            _codeFirst = new CodeFirstImpl(this) { IsAutoSyncStructure = b.AutoSyncStructure };
            switch (Type)
            {
                case DataType.SqlServer:
                    _provider = LinqToDB.DataProvider.SqlServer.SqlServerTools.GetDataProvider(LinqToDB.DataProvider.SqlServer.SqlServerVersion.v2012, LinqToDB.DataProvider.SqlServer.SqlServerProvider.SystemDataSqlClient);
                    _factory = () => new System.Data.SqlClient.SqlConnection(ConnectionString);
                    break;
                case DataType.Sqlite:
                    if (!_sqliteReady) { SQLitePCL.Batteries_V2.Init(); _sqliteReady = true; }
                    _provider = LinqToDB.DataProvider.SQLite.SQLiteTools.GetDataProvider(LinqToDB.DataProvider.SQLite.SQLiteProvider.Microsoft);
                    var sqlite = SqliteConnectionString(ConnectionString);
                    _factory = () => new Microsoft.Data.Sqlite.SqliteConnection(sqlite);
                    break;
                case DataType.MySql:
                    _provider = LinqToDB.DataProvider.MySql.MySqlTools.GetDataProvider(LinqToDB.DataProvider.MySql.MySqlVersion.MySql57, LinqToDB.DataProvider.MySql.MySqlProvider.MySqlConnector);
                    _factory = () => new MySqlConnector.MySqlConnection(ConnectionString);
                    break;
                case DataType.PostgreSQL:
                    _provider = LinqToDB.DataProvider.PostgreSQL.PostgreSQLTools.GetDataProvider(LinqToDB.DataProvider.PostgreSQL.PostgreSQLVersion.v95);
                    _factory = () => new Npgsql.NpgsqlConnection(ConnectionString);
                    break;
                default:
                    throw new NotSupportedException("FreeSql stand-in: DataType " + Type + " is not provided");
            }
            var schema = new MappingSchema();
            schema.AddMetadataReader(Mapper);
            _options = new DataOptions()
                .UseConnectionFactory(_provider, _ => NewConnection())
                .UseMappingSchema(schema)
                .UseInterceptor(new Monitor(this, b.MonitorBefore, b.MonitorAfter));
        }

        /// <summary>Microsoft.Data.Sqlite knows fewer keywords than the System.Data.SQLite strings the callers write.</summary>
        static string SqliteConnectionString(string cs)
        {
            var known = new[] { "data source", "mode", "cache", "password", "foreign keys", "recursive triggers", "default timeout", "pooling" };
            var src = new DbConnectionStringBuilder { ConnectionString = cs };
            var dst = new DbConnectionStringBuilder();
            foreach (string key in src.Keys)
                if (known.Contains(key.ToLowerInvariant())) dst[key] = src[key];
                else if (key.ToLowerInvariant() == "datasource") dst["Data Source"] = src[key];
            return dst.ConnectionString;
        }

        internal string TextType => Type == DataType.SqlServer ? "nvarchar(max)" : Type == DataType.MySql ? "longtext" : "text";

        internal DbConnection NewConnection()
        {
            var cn = _factory();
            AsyncFix.Register(cn.GetType());
            return cn;
        }

        internal DataConnection Open() => new DataConnection(_options);

        /// <summary>Runs one CRUD step on this thread's transaction or a connection of its own, and raises CurdAfter.</summary>
        internal R Run<R>(Type entity, CurdType curd, Func<DataConnection, R> work, string text = null)
        {
            var tx = _transaction.Value;
            var dc = tx ?? Open();
            var sw = Stopwatch.StartNew();
            Exception error = null;
            object result = null;
            Interlocked.Increment(ref InUse);
            try
            {
                var r = work(dc);
                result = r;
                return r;
            }
            catch (Exception ex) { error = ex; throw; }
            finally
            {
                Interlocked.Decrement(ref InUse);
                var sql = text ?? dc.LastQuery;
                if (tx == null) dc.Dispose();
                AopImpl.Raise(new CurdAfterEventArgs
                {
                    EntityType = entity, CurdType = curd, Sql = sql, Exception = error, ExecuteResult = result, ElapsedMilliseconds = sw.ElapsedMilliseconds
                });
            }
        }

        internal void Sync(Type t) { if (_codeFirst.IsAutoSyncStructure) _codeFirst.SyncOnce(t); }

        internal string Quote(string name) =>
            Type == DataType.MySql ? "`" + name + "`" : Type == DataType.PostgreSQL ? "\"" + name + "\"" : "[" + name + "]";

        public ISelect<T> Select<T>() where T : class { Sync(typeof(T)); return new Select<T>(this); }
        public ISelect<T> Select<T>(object dywhere) where T : class => Select<T>().Where(Dywhere<T>(dywhere));
        public IInsert<T> Insert<T>() where T : class { Sync(typeof(T)); return new Insert<T>(this); }
        public IInsert<T> Insert<T>(T source) where T : class => Insert<T>().AppendData(source);
        public IInsert<T> Insert<T>(T[] source) where T : class => Insert<T>().AppendData(source);
        public IInsert<T> Insert<T>(List<T> source) where T : class => Insert<T>().AppendData(source);
        public IInsert<T> Insert<T>(IEnumerable<T> source) where T : class => Insert<T>().AppendData(source);
        public IUpdate<T> Update<T>() where T : class { Sync(typeof(T)); return new Update<T>(this); }
        public IUpdate<T> Update<T>(object dywhere) where T : class => Update<T>().Where(Dywhere<T>(dywhere));
        public IDelete<T> Delete<T>() where T : class { Sync(typeof(T)); return new Delete<T>(this); }
        public IDelete<T> Delete<T>(object dywhere) where T : class => Delete<T>().Where(Dywhere<T>(dywhere));
        public IInsertOrUpdate<T> InsertOrUpdate<T>() where T : class { Sync(typeof(T)); return new InsertOrUpdate<T>(this); }
        public IAdo Ado => _ado;
        public IAop Aop => AopImpl;
        public ICodeFirst CodeFirst => _codeFirst;

        public void Transaction(Action handler)
        {
            if (_transaction.Value != null) { handler(); return; }
            using (var dc = Open())
            {
                _transaction.Value = dc;
                try
                {
                    dc.BeginTransaction();
                    handler();
                    dc.CommitTransaction();
                }
                catch
                {
                    try { dc.RollbackTransaction(); } catch { }
                    throw;
                }
                finally { _transaction.Value = null; }
            }
        }

        /// <summary>A dywhere: a primary key value, an entity, or a list of either.</summary>
        internal Expression<Func<T, bool>> Dywhere<T>(object dywhere)
        {
            var map = Mapper.Table(typeof(T));
            var a = Expression.Parameter(typeof(T), "a");
            Expression body = null;
            var items = dywhere is System.Collections.IEnumerable e && !(dywhere is string) ? e.Cast<object>() : new[] { dywhere };
            foreach (var item in items)
            {
                Expression one = null;
                foreach (var pk in map.Primary)
                {
                    var value = item is T ? pk.Property.GetValue(item) : item.GetType().GetProperty(pk.Property.Name)?.GetValue(item) ?? item;
                    var eq = Expression.Equal(Expression.Property(a, pk.Property), Expression.Constant(Mapper.ChangeType(value, pk.CsType), pk.CsType));
                    one = one == null ? eq : Expression.AndAlso(one, eq);
                }
                if (one == null) throw new InvalidOperationException($"FreeSql: {typeof(T).Name} has no primary key");
                body = body == null ? one : Expression.OrElse(body, one);
            }
            return Expression.Lambda<Func<T, bool>>(body ?? Expression.Constant(false), a);
        }

        public void Dispose() => _transaction.Dispose();

        /// <summary>Raises CommandBefore and the builder's monitor for every command linq2db makes.</summary>
        class Monitor : CommandInterceptor
        {
            readonly FreeSqlImpl _orm;
            readonly Action<DbCommand> _before;
            readonly Action<DbCommand, string> _after;
            public Monitor(FreeSqlImpl orm, Action<DbCommand> before, Action<DbCommand, string> after) { _orm = orm; _before = before; _after = after; }

            public override DbCommand CommandInitialized(CommandEventData eventData, DbCommand command)
            {
                _orm.Before(command);
                _before?.Invoke(command);
                return command;
            }

            public override void AfterExecuteReader(CommandEventData eventData, DbCommand command, System.Data.CommandBehavior commandBehavior, DbDataReader dataReader)
                => _after?.Invoke(command, null);
        }

        internal void Before(DbCommand cmd) => AopImpl.Raise(new CommandBeforeEventArgs { Command = cmd });
    }

    /// <summary>
    /// Under Mono, DbConnection's async methods return the runtime's own ValueTask while linq2db's
    /// .NET Framework build was compiled against the System.Threading.Tasks.Extensions one, so
    /// linq2db's reflected async wrappers fail to bind. This registers linq2db's plain wrapper
    /// (which calls the Task-based methods) for each connection and transaction type instead.
    /// </summary>
    internal static class AsyncFix
    {
        static readonly HashSet<Type> Done = new HashSet<Type>();

        public static void Register(Type connection)
        {
            lock (Done)
            {
                if (!Done.Add(connection)) return;
                var asm = typeof(DataConnection).Assembly;
                var factory = asm.GetType("LinqToDB.Internal.Async.AsyncFactory");
                if (factory == null) return;
                Reg(factory, "RegisterConnectionFactory", connection, asm.GetType("LinqToDB.Internal.Async.AsyncDbConnection"), typeof(DbConnection), asm.GetType("LinqToDB.Internal.Async.IAsyncDbConnection"));
                var tx = connection.GetMethod("BeginTransaction", Type.EmptyTypes)?.ReturnType;
                if (tx != null && tx != typeof(DbTransaction) && tx != typeof(System.Data.IDbTransaction))
                    Reg(factory, "RegisterTransactionFactory", tx, asm.GetType("LinqToDB.Internal.Async.AsyncDbTransaction"), typeof(DbTransaction), asm.GetType("LinqToDB.Internal.Async.IAsyncDbTransaction"));
                foreach (var t in connection.Assembly.GetExportedTypes().Where(t => typeof(DbTransaction).IsAssignableFrom(t) && !t.IsAbstract && t != tx))
                    Reg(factory, "RegisterTransactionFactory", t, asm.GetType("LinqToDB.Internal.Async.AsyncDbTransaction"), typeof(DbTransaction), asm.GetType("LinqToDB.Internal.Async.IAsyncDbTransaction"));
            }
        }

        static void Reg(Type factory, string method, Type concrete, Type wrapper, Type baseType, Type iface)
        {
            var p = Expression.Parameter(baseType);
            var ctor = wrapper.GetConstructor(BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public, null, new[] { baseType }, null);
            var lambda = Expression.Lambda(typeof(Func<,>).MakeGenericType(baseType, iface), Expression.Convert(Expression.New(ctor, p), iface), p).Compile();
            factory.GetMethod(method, BindingFlags.Static | BindingFlags.Public | BindingFlags.NonPublic).MakeGenericMethod(concrete).Invoke(null, new object[] { lambda });
        }
    }

    internal class AopImpl : IAop
    {
        public event EventHandler<CommandBeforeEventArgs> CommandBefore;
        public event EventHandler<CommandAfterEventArgs> CommandAfter;
        public event EventHandler<AuditValueEventArgs> AuditValue;
        public event EventHandler<ConfigEntityEventArgs> ConfigEntity;
        public event EventHandler<ConfigEntityPropertyEventArgs> ConfigEntityProperty;
        public event EventHandler<CurdBeforeEventArgs> CurdBefore;
        public event EventHandler<CurdAfterEventArgs> CurdAfter;
        internal object Sender;

        internal bool HasAuditValue => AuditValue != null;

        internal void Raise(CommandBeforeEventArgs e) => CommandBefore?.Invoke(Sender, e);
        internal void Raise(AuditValueEventArgs e) => AuditValue?.Invoke(Sender, e);
        internal void Raise(ConfigEntityEventArgs e) => ConfigEntity?.Invoke(Sender, e);
        internal void Raise(ConfigEntityPropertyEventArgs e) => ConfigEntityProperty?.Invoke(Sender, e);
        internal void Raise(CurdAfterEventArgs e) => CurdAfter?.Invoke(Sender, e);
    }
}
