// Stands in for FreeSql's CodeFirst: creates an entity's table when it is missing (linq2db's
// CREATE TABLE from the mapping), adds the columns it lacks and the [Index] indexes.
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using FreeSql.Aop;
using LinqToDB;
using LinqToDB.Data;

namespace FreeSql
{
    internal class CodeFirstImpl : ICodeFirst
    {
        readonly FreeSqlImpl _orm;
        readonly ConcurrentDictionary<Type, bool> _synced = new ConcurrentDictionary<Type, bool>();
        public CodeFirstImpl(FreeSqlImpl orm) { _orm = orm; }

        public bool IsAutoSyncStructure { get; set; }

        internal void SyncOnce(Type t)
        {
            if (t == typeof(object) || !_synced.TryAdd(t, true)) return;
            SyncStructure(t);
        }

        public bool SyncStructure<TEntity>() => SyncStructure(typeof(TEntity));

        public bool SyncStructure(params Type[] entityTypes)
        {
            foreach (var t in entityTypes)
            {
                _synced[t] = true;
                var map = _orm.Mapper.Table(t);
                if (map.DisableSync || map.Columns.Count == 0) continue;
                _orm.Run(t, CurdType.Select, dc =>
                {
                    var create = typeof(DataExtensions).GetMethods().First(m => m.Name == nameof(DataExtensions.CreateTable) && m.GetParameters().Length == 9).MakeGenericMethod(t);
                    create.Invoke(null, new object[] { dc, null, null, null, null, null, LinqToDB.SqlQuery.DefaultNullable.None, null, TableOptions.CreateIfNotExists });
                    AddColumns(dc, map);
                    foreach (var ix in map.Indexes) AddIndex(dc, map, ix);
                    return 0;
                });
            }
            return true;
        }

        void AddColumns(DataConnection dc, TableMap map)
        {
            var have = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            using (var cmd = dc.OpenDbConnection().CreateCommand())
            {
                cmd.Transaction = dc.Transaction;
                cmd.CommandText = $"SELECT * FROM {_orm.Quote(map.Name)} WHERE 1=0";
                using (var r = cmd.ExecuteReader())
                    for (var i = 0; i < r.FieldCount; i++) have.Add(r.GetName(i));
            }
            foreach (var c in map.Columns.Where(c => !have.Contains(c.Name)))
            {
                var type = c.DbType ?? c.CsType;
                var nullable = !type.IsValueType || Nullable.GetUnderlyingType(type) != null;
                var sql = $"ALTER TABLE {_orm.Quote(map.Name)} ADD {_orm.Quote(c.Name)} {c.Attribute.DbType ?? DbTypeOf(type, c.Attribute.StringLength)}";
                if (!nullable && (c.Attribute._isNullable != true)) sql += " NOT NULL DEFAULT " + DefaultOf(Nullable.GetUnderlyingType(type) ?? type);
                dc.Execute(sql);
            }
        }

        string DefaultOf(Type t) =>
            t == typeof(DateTime) ? "'1970-01-01'" : t == typeof(Guid) ? "'" + Guid.Empty + "'" : t == typeof(bool) && _orm.Type == DataType.PostgreSQL ? "false" : "0";

        string DbTypeOf(Type t, int length)
        {
            t = Nullable.GetUnderlyingType(t) ?? t;
            if (t.IsEnum) t = Enum.GetUnderlyingType(t);
            var sqlServer = _orm.Type == DataType.SqlServer;
            var pg = _orm.Type == DataType.PostgreSQL;
            if (t == typeof(string)) return length > 0 ? (pg ? $"varchar({length})" : $"nvarchar({length})") : length < 0 ? _orm.TextType : (pg ? "varchar(255)" : "nvarchar(255)");
            if (t == typeof(int) || t == typeof(uint) || t == typeof(ushort)) return _orm.Type == DataType.Sqlite ? "INTEGER" : "int";
            if (t == typeof(long) || t == typeof(ulong)) return "bigint";
            if (t == typeof(short) || t == typeof(byte) || t == typeof(sbyte)) return pg ? "smallint" : sqlServer && t == typeof(byte) ? "tinyint" : "smallint";
            if (t == typeof(bool)) return sqlServer ? "bit" : pg ? "boolean" : "tinyint(1)";
            if (t == typeof(decimal)) return "decimal(18,4)";
            if (t == typeof(double)) return pg ? "double precision" : "float";
            if (t == typeof(float)) return "real";
            if (t == typeof(DateTime) || t == typeof(DateTimeOffset)) return pg ? "timestamp" : "datetime";
            if (t == typeof(TimeSpan)) return "time";
            if (t == typeof(Guid)) return sqlServer ? "uniqueidentifier" : pg ? "uuid" : "char(36)";
            if (t == typeof(byte[])) return sqlServer ? "varbinary(max)" : pg ? "bytea" : "blob";
            return _orm.TextType;
        }

        void AddIndex(DataConnection dc, TableMap map, DataAnnotations.IndexAttribute ix)
        {
            var name = ix.Name.Replace("{tablename}", map.Name);
            var fields = string.Join(", ", ix.Fields.Split(',').Select(f => f.Trim().Split(' ')).Select(f =>
                _orm.Quote(map.Find(f[0])?.Name ?? f[0]) + (f.Length > 1 ? " " + f[1] : "")));
            var unique = ix.IsUnique ? "UNIQUE " : "";
            var create = $"CREATE {unique}INDEX {_orm.Quote(name)} ON {_orm.Quote(map.Name)} ({fields})";
            switch (_orm.Type)
            {
                case DataType.Sqlite:
                case DataType.PostgreSQL:
                    dc.Execute(create.Replace("INDEX ", "INDEX IF NOT EXISTS "));
                    break;
                case DataType.SqlServer:
                    dc.Execute($"IF NOT EXISTS (SELECT 1 FROM sys.indexes WHERE name = @name AND object_id = OBJECT_ID(@tbl)) {create}",
                        new DataParameter("name", name), new DataParameter("tbl", map.Name));
                    break;
                default:
                    try { dc.Execute(create); } catch (Exception) { }   // MySQL has no IF NOT EXISTS: an existing index refuses
                    break;
            }
        }
    }
}
