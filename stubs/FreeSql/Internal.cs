// Stands in for FreeSql.Internal and the provider namespaces: the types the callers name
// (type handlers, name conversion, batch progress, column info, the provider marker types).
using System;
using System.Collections.Concurrent;
using System.Reflection;
using FreeSql.DataAnnotations;

namespace FreeSql.Internal
{
    public enum NameConvertType { None, PascalCaseToUnderscore, PascalCaseToUnderscoreWithUpper, PascalCaseToUnderscoreWithLower, ToUpper, ToLower }

    public static class Utils
    {
        /// <summary>Converters for whole property types: the value is stored as what Serialize returns.</summary>
        public static ConcurrentDictionary<Type, Model.ITypeHandler> TypeHandlers { get; } = new ConcurrentDictionary<Type, Model.ITypeHandler>();
    }
}

namespace FreeSql.Internal.Model
{
    public interface ITypeHandler
    {
        Type Type { get; }
        object Serialize(object value);
        object Deserialize(object value);
    }

    public abstract class TypeHandler<T> : ITypeHandler
    {
        public abstract object Serialize(T value);
        public abstract T Deserialize(object value);
        public Type Type => typeof(T);
        object ITypeHandler.Serialize(object value) => Serialize((T)value);
        object ITypeHandler.Deserialize(object value) => Deserialize(value);
    }

    public class BatchProgressStatus<T>
    {
        public BatchProgressStatus(T[] data, int current, int total) { Data = data; Current = current; Total = total; }
        public T[] Data { get; }
        public int Current { get; }
        public int Total { get; }
    }

    /// <summary>One mapped property of an entity.</summary>
    public class ColumnInfo
    {
        public Type EntityType { get; internal set; }
        public string CsName { get; internal set; }
        public Type CsType { get; internal set; }
        public PropertyInfo Property { get; internal set; }
        public ColumnAttribute Attribute { get; internal set; }
    }
}

namespace FreeSql.Internal.CommonProvider
{
    /// <summary>Base of every select; _commonUtils tells the provider's details.</summary>
    public abstract class Select0Provider
    {
        public object _commonUtils;
    }
}

namespace FreeSql.SqlServer
{
    public class SqlServerProvider<TMark> { }
    public class SqlServerUtils
    {
        /// <summary>The major version of the connected server (e.g. 11 for 2012).</summary>
        public int ServerVersion => ServerVersionOf();
        internal Func<int> ServerVersionOf;
    }
}

namespace FreeSql.Sqlite
{
    public class SqliteProvider<TMark> { }
}

namespace FreeSql.MySql
{
    public class MySqlProvider<TMark> { }
}

namespace FreeSql.PostgreSQL
{
    public class PostgreSQLProvider<TMark> { }
}

namespace FreeSql.DatabaseModel
{
    /// <summary>Named by a using only; the database-first model is not used.</summary>
    public class DbTableInfo { }
}

namespace FreeSql.Extensions.JsonMap
{
    /// <summary>Named by a using only; the JsonMap switch is FreeSqlJsonMapCoreExtensions.UseJsonMap.</summary>
    public static class JsonMapCore { }
}
