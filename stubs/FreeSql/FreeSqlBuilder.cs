// Stands in for FreeSql's builder and its global helper classes.
using System;
using System.Collections.Generic;
using System.Data.Common;
using System.Threading;
using FreeSql;
using FreeSql.Internal;

namespace FreeSql
{
    public class FreeSqlBuilder
    {
        internal DataType DataType;
        internal string ConnectionString;
        internal NameConvertType NameConvert;
        internal bool NoneCommandParameter;
        internal bool AutoSyncStructure;
        internal Action<DbCommand> MonitorBefore;
        internal Action<DbCommand, string> MonitorAfter;

        /// <summary>providerType names the provider class (SqliteProvider&lt;&gt; …); the DataType alone decides here.</summary>
        public FreeSqlBuilder UseConnectionString(DataType dataType, string connectionString, Type providerType = null)
        {
            DataType = dataType;
            ConnectionString = connectionString;
            return this;
        }

        public FreeSqlBuilder UseNameConvert(NameConvertType convertType) { NameConvert = convertType; return this; }

        /// <summary>Values are written into the SQL text instead of command parameters (also what ToSql gives).</summary>
        public FreeSqlBuilder UseNoneCommandParameter(bool value) { NoneCommandParameter = value; return this; }

        public FreeSqlBuilder UseAutoSyncStructure(bool value) { AutoSyncStructure = value; return this; }

        public FreeSqlBuilder UseMonitorCommand(Action<DbCommand> executing, Action<DbCommand, string> executed = null)
        {
            MonitorBefore = executing;
            MonitorAfter = executed;
            return this;
        }

        public IFreeSql Build()
        {
            if (string.IsNullOrEmpty(ConnectionString)) throw new ArgumentException("FreeSqlBuilder: UseConnectionString was not called");
            return new FreeSqlImpl(this);
        }
    }
}

public static class FreeSqlJsonMapCoreExtensions
{
    /// <summary>Turns on [JsonMap]: such properties are stored as JSON text.</summary>
    public static void UseJsonMap(this IFreeSql fsql) => ((FreeSqlImpl)fsql).JsonMap = true;
}

public static class FreeSqlDbContextExtensions
{
    public static IBaseRepository<TEntity> GetRepository<TEntity>(this IFreeSql fsql) where TEntity : class =>
        new BaseRepository<TEntity>(fsql);

    /// <summary>Same as GetRepository: a Guid key is filled by the entity's own code or the AuditValue event.</summary>
    public static IBaseRepository<TEntity> GetGuidRepository<TEntity>(this IFreeSql fsql) where TEntity : class =>
        new BaseRepository<TEntity>(fsql);
}

public static class FreeSqlGlobalExtensions
{
    static readonly HashSet<Type> Numbers = new HashSet<Type>
    {
        typeof(byte), typeof(sbyte), typeof(short), typeof(ushort), typeof(int), typeof(uint),
        typeof(long), typeof(ulong), typeof(float), typeof(double), typeof(decimal)
    };

    public static bool IsNumberType(this Type that) =>
        that != null && Numbers.Contains(Nullable.GetUnderlyingType(that) ?? that);
}

public static class FreeUtil
{
    static int _counter = new Random().Next();
    static readonly byte[] _machine = Guid.NewGuid().ToByteArray();

    /// <summary>A Guid that grows with time: 4 bytes of Unix seconds, 5 bytes of this process, 3 of a counter.</summary>
    public static Guid NewMongodbId()
    {
        var bytes = new byte[16];
        var seconds = (int)(DateTime.UtcNow - new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds;
        var count = Interlocked.Increment(ref _counter);
        bytes[0] = (byte)(seconds >> 24); bytes[1] = (byte)(seconds >> 16); bytes[2] = (byte)(seconds >> 8); bytes[3] = (byte)seconds;
        Array.Copy(_machine, 0, bytes, 4, 5);
        bytes[9] = (byte)(count >> 16); bytes[10] = (byte)(count >> 8); bytes[11] = (byte)count;
        return new Guid(bytes);
    }
}

public static class FreeSqlGlobalLinqToSqlExtensions
{
    /// <summary>Makes a select usable as the source of a Visual Basic or C# query expression
    /// (From a In fsql.Select(Of T)() Where …); a projection is written with ToList(select).</summary>
    public static ISelect<TReturn> Select<T1, TReturn>(this ISelect<T1> that, System.Linq.Expressions.Expression<Func<T1, TReturn>> select) where T1 : class where TReturn : class
    {
        if (select.Body == select.Parameters[0]) return (ISelect<TReturn>)that;
        throw new NotSupportedException("FreeSql: a query expression with a Select clause; use ToList(select)");
    }
}
