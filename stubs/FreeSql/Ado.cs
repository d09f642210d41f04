// Stands in for FreeSql's Ado: SQL text run on a connection of the chosen DataType, with the
// values of an anonymous object (or a dictionary, or DbParameters) as command parameters.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Linq;
using System.Threading.Tasks;
using FreeSql.Aop;
using LinqToDB.Data;

namespace FreeSql
{
    internal class AdoImpl : IAdo, IObjectPool
    {
        readonly FreeSqlImpl _orm;
        public AdoImpl(FreeSqlImpl orm) { _orm = orm; }

        public DataType DataType => _orm.Type;
        public string ConnectionString => _orm.ConnectionString;
        public IObjectPool MasterPool => this;
        public string Statistics => $"Pool: {_orm.InUse} in use, {_orm.Type}";

        R Run<R>(string sql, object parms, Func<DbCommand, R> work) =>
            _orm.Run(typeof(object), CurdType.Select, dc =>
            {
                using (var cmd = dc.OpenDbConnection().CreateCommand())
                {
                    cmd.CommandText = sql;
                    cmd.Transaction = dc.Transaction;
                    AddParameters(cmd, parms);
                    _orm.Before(cmd);
                    return work(cmd);
                }
            }, sql);

        internal static void AddParameters(DbCommand cmd, object parms)
        {
            if (parms == null) return;
            if (parms is IEnumerable<DbParameter> list) { foreach (var p in list) cmd.Parameters.Add(p); return; }
            IEnumerable<KeyValuePair<string, object>> pairs = parms is IDictionary d
                ? d.Keys.Cast<object>().Select(k => new KeyValuePair<string, object>(k.ToString(), d[k]))
                : parms.GetType().GetProperties().Select(p => new KeyValuePair<string, object>(p.Name, p.GetValue(parms)));
            foreach (var kv in pairs)
            {
                var p = cmd.CreateParameter();
                p.ParameterName = "@" + kv.Key.TrimStart('@', ':', '?');
                p.Value = kv.Value ?? DBNull.Value;
                cmd.Parameters.Add(p);
            }
        }

        public int ExecuteNonQuery(string cmdText, object parms = null) => Run(cmdText, parms, c => c.ExecuteNonQuery());
        public object ExecuteScalar(string cmdText, object parms = null) => Run(cmdText, parms, c => c.ExecuteScalar());

        public DataTable ExecuteDataTable(string cmdText, object parms = null) => Run(cmdText, parms, c =>
        {
            var dt = new DataTable();
            using (var r = c.ExecuteReader()) dt.Load(r);
            return dt;
        });

        public DataSet ExecuteDataSet(string cmdText, object parms = null) => Run(cmdText, parms, c =>
        {
            var ds = new DataSet();
            using (var r = c.ExecuteReader())
                while (!r.IsClosed)
                {
                    var dt = new DataTable();
                    dt.Load(r);   // Load moves to the next result and closes the reader after the last
                    ds.Tables.Add(dt);
                }
            return ds;
        });

        public void ExecuteReader(Action<FetchCallbackArgs<DbDataReader>> fetchHandler, string cmdText, object parms = null) => Run(cmdText, parms, c =>
        {
            using (var r = c.ExecuteReader())
            {
                var args = new FetchCallbackArgs<DbDataReader> { Object = r };
                while (!args.IsBreak && r.Read()) fetchHandler(args);
            }
            return 0;
        });

        /// <summary>Rows mapped to T by linq2db with the entity's mapping (column names, converters).</summary>
        public List<T> Query<T>(string cmdText, object parms = null) =>
            _orm.Run(typeof(T), CurdType.Select, dc => dc.Query<T>(cmdText, Parameters(parms)).ToList());

        public T QuerySingle<T>(string cmdText, object parms = null) => Query<T>(cmdText, parms).FirstOrDefault();

        static DataParameter[] Parameters(object parms)
        {
            if (parms == null) return Array.Empty<DataParameter>();
            if (parms is IDictionary d) return d.Keys.Cast<object>().Select(k => new DataParameter(k.ToString().TrimStart('@'), d[k])).ToArray();
            return parms.GetType().GetProperties().Select(p => new DataParameter(p.Name, p.GetValue(parms))).ToArray();
        }

        public Task<int> ExecuteNonQueryAsync(string cmdText, object parms = null) => Task.Run(() => ExecuteNonQuery(cmdText, parms));
        public Task<object> ExecuteScalarAsync(string cmdText, object parms = null) => Task.Run(() => ExecuteScalar(cmdText, parms));
        public Task<DataTable> ExecuteDataTableAsync(string cmdText, object parms = null) => Task.Run(() => ExecuteDataTable(cmdText, parms));
        public Task<List<T>> QueryAsync<T>(string cmdText, object parms = null) => Task.Run(() => Query<T>(cmdText, parms));

        /// <summary>Only prepares the command: like FreeSql's CommandFluent, nothing runs until it is executed.</summary>
        public AdoCommandFluent CommandFluent(string cmdText, object parms = null) => new AdoCommandFluent(this, cmdText, parms);
    }

    public class AdoCommandFluent
    {
        readonly IAdo _ado; readonly string _sql; readonly object _parms;
        internal AdoCommandFluent(IAdo ado, string sql, object parms) { _ado = ado; _sql = sql; _parms = parms; }
        public int ExecuteNonQuery() => _ado.ExecuteNonQuery(_sql, _parms);
    }
}
