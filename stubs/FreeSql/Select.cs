// Stands in for FreeSql's ISelect: the parts the callers chain (where, order, page, include,
// distinct) are kept and laid onto a linq2db query in SQL order when the select runs.
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using System.Threading.Tasks;
using FreeSql.Aop;
using FreeSql.Internal.CommonProvider;
using LinqToDB;
using LinqToDB.Data;

namespace FreeSql
{
    internal class Select<T> : Select0Provider, ISelect<T> where T : class
    {
        readonly FreeSqlImpl _orm;
        internal readonly List<Expression<Func<T, bool>>> Wheres = new List<Expression<Func<T, bool>>>();
        readonly List<Func<IQueryable<T>, bool, IQueryable<T>>> _orders = new List<Func<IQueryable<T>, bool, IQueryable<T>>>();
        readonly List<Func<IQueryable<T>, IQueryable<T>>> _includes = new List<Func<IQueryable<T>, IQueryable<T>>>();
        int? _skip, _take;
        bool _distinct;

        public Select(FreeSqlImpl orm)
        {
            _orm = orm;
            if (orm.Type == DataType.SqlServer) _commonUtils = new SqlServer.SqlServerUtils { ServerVersionOf = () => ServerVersion() };
        }

        int ServerVersion()
        {
            var v = Convert.ToString(_orm.Ado.ExecuteScalar("SELECT SERVERPROPERTY('ProductVersion')"));
            return int.Parse(v.Split('.')[0]);
        }

        // The query as FreeSql would write it: WHERE, ORDER BY, DISTINCT, then OFFSET/LIMIT.
        internal IQueryable<T> Query(DataConnection dc, bool paged = true, bool ordered = true)
        {
            IQueryable<T> q = dc.GetTable<T>();
            foreach (var inc in _includes) q = inc(q);
            foreach (var w in Wheres) q = q.Where(w);
            if (_distinct) q = q.Distinct();
            if (ordered) for (var i = 0; i < _orders.Count; i++) q = _orders[i](q, i == 0);
            if (paged && _skip.HasValue) q = q.Skip(_skip.Value);
            if (paged && _take.HasValue) q = q.Take(_take.Value);
            return q;
        }

        R Run<R>(Func<DataConnection, R> work) => _orm.Run(typeof(T), CurdType.Select, work);

        public ISelect<T> Where(Expression<Func<T, bool>> exp) { if (exp != null) Wheres.Add(exp); return this; }
        public ISelect<T> Where(string sql, object parms = null) => Where(RawWhere<T>(sql, parms));
        public ISelect<T> WhereIf(bool condition, Expression<Func<T, bool>> exp) => condition ? Where(exp) : this;
        public ISelect<T> WhereIf(bool condition, string sql, object parms = null) => condition ? Where(sql, parms) : this;

        /// <summary>Raw SQL as a condition, handed to linq2db as a SQL expression.</summary>
        internal static Expression<Func<TE, bool>> RawWhere<TE>(string sql, object parms)
        {
            if (parms != null)
                foreach (var p in parms.GetType().GetProperties())
                    sql = sql.Replace("@" + p.Name, SqlLiteral(p.GetValue(parms)));
            return a => Sql.Expr<bool>(sql);
        }

        internal static string SqlLiteral(object v) =>
            v == null ? "NULL" : v is string || v is Guid ? "'" + v.ToString().Replace("'", "''") + "'" : v is DateTime d ? "'" + d.ToString("yyyy-MM-dd HH:mm:ss") + "'"
            : v is bool b ? (b ? "1" : "0") : Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture);

        public ISelect<T> OrderBy<TMember>(Expression<Func<T, TMember>> column)
        {
            _orders.Add((q, first) => first ? q.OrderBy(column) : ((IOrderedQueryable<T>)q).ThenBy(column));
            return this;
        }

        public ISelect<T> OrderByDescending<TMember>(Expression<Func<T, TMember>> column)
        {
            _orders.Add((q, first) => first ? q.OrderByDescending(column) : ((IOrderedQueryable<T>)q).ThenByDescending(column));
            return this;
        }

        public ISelect<T> OrderByIf<TMember>(bool condition, Expression<Func<T, TMember>> column, bool descending = false) =>
            !condition ? this : descending ? OrderByDescending(column) : OrderBy(column);

        /// <summary>"Col [ASC|DESC], …": each column found by its column or property name.</summary>
        public ISelect<T> OrderBy(string sql, object parms = null)
        {
            if (string.IsNullOrWhiteSpace(sql)) return this;
            var map = _orm.Mapper.Table(typeof(T));
            foreach (var part in sql.Split(','))
            {
                var words = part.Trim().Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
                var name = words[0].Split('.').Last().Trim('[', ']', '`', '"');
                var col = map.Find(name) ?? throw new ArgumentException($"FreeSql: no column {name} in {typeof(T).Name}");
                var a = Expression.Parameter(typeof(T), "a");
                var lambda = Expression.Lambda(Expression.Property(a, col.Property), a);
                var desc = words.Length > 1 && words[1].Equals("desc", StringComparison.OrdinalIgnoreCase);
                GetType().GetMethods().First(m => m.Name == (desc ? nameof(OrderByDescending) : nameof(OrderBy)) && m.IsGenericMethodDefinition)
                    .MakeGenericMethod(col.CsType).Invoke(this, new object[] { lambda });
            }
            return this;
        }

        public ISelect<T> Include<TNavigate>(Expression<Func<T, TNavigate>> navigateSelector) where TNavigate : class
        {
            _includes.Add(q => q.LoadWith(navigateSelector));
            return this;
        }

        public ISelect<T> IncludeMany<TNavigate>(Expression<Func<T, IEnumerable<TNavigate>>> navigateSelector, Action<ISelect<TNavigate>> then = null) where TNavigate : class
        {
            _includes.Add(q => q.LoadWith(navigateSelector));
            return this;
        }

        /// <summary>Navigations are linq2db associations, joined where the expressions use them.</summary>
        public ISelect<T> LeftJoin(Expression<Func<T, bool>> exp) => this;
        public ISelect<T> InnerJoin(Expression<Func<T, bool>> exp) => Where(exp);
        public ISelect<T> Distinct() { _distinct = true; return this; }
        public ISelect<T> Page(int pageNumber, int pageSize) { _skip = Math.Max(0, pageNumber - 1) * pageSize; _take = pageSize; return this; }
        public ISelect<T> Limit(int limit) { _take = limit; return this; }
        public ISelect<T> Take(int limit) => Limit(limit);
        public ISelect<T> Skip(int offset) { _skip = offset; return this; }
        public ISelect<T> Offset(int offset) => Skip(offset);
        public ISelect<T> Count(out long count) { count = Count(); return this; }

        public ISelectGrouping<TKey, T> GroupBy<TKey>(Expression<Func<T, TKey>> exp) => new Grouping<TKey, T>(this, exp);

        public IUpdate<T> ToUpdate()
        {
            var u = new Update<T>(_orm);
            foreach (var w in Wheres) u.Where(w);
            return u;
        }

        public IDelete<T> ToDelete()
        {
            var d = new Delete<T>(_orm);
            foreach (var w in Wheres) d.Where(w);
            return d;
        }

        public long Count() => Run(dc => Query(dc, false, false).LongCount());
        public bool Any() => Run(dc => Query(dc, false, false).Any());
        public bool Any(Expression<Func<T, bool>> exp) => Where(exp).Any();

        public TMember Max<TMember>(Expression<Func<T, TMember>> column) => Run(dc => Scalar(Query(dc, false, false).Select(column), q => q.Max()));
        public TMember Min<TMember>(Expression<Func<T, TMember>> column) => Run(dc => Scalar(Query(dc, false, false).Select(column), q => q.Min()));

        static TMember Scalar<TMember>(IQueryable<TMember> q, Func<IQueryable<TMember>, TMember> f)
        {
            try { return f(q); }
            catch (InvalidOperationException) { return default; }   // no rows: FreeSql gives the default
        }

        public decimal Sum<TMember>(Expression<Func<T, TMember>> column) =>
            Run(dc => Query(dc, false, false).Select(Cast<TMember, decimal?>(column)).Sum() ?? 0m);

        public double Avg<TMember>(Expression<Func<T, TMember>> column) =>
            Run(dc => Query(dc, false, false).Select(Cast<TMember, double?>(column)).Average() ?? 0d);

        static Expression<Func<T, TTo>> Cast<TFrom, TTo>(Expression<Func<T, TFrom>> e) =>
            Expression.Lambda<Func<T, TTo>>(Expression.Convert(e.Body, typeof(TTo)), e.Parameters);

        public List<T> ToList() => Run(dc => Query(dc).ToList());
        public List<T> ToList(bool includeNestedMembers) => ToList();

        public List<TReturn> ToList<TReturn>(Expression<Func<T, TReturn>> select) => Run(dc => Query(dc).Select(Dto(select)).ToList());

        public List<TDto> ToList<TDto>() => Run(dc => Query(dc).Select(Dto<TDto>(null)).ToList());

        /// <summary>new TDto() with no members (or no selector) maps the properties of the same name.</summary>
        static Expression<Func<T, TReturn>> Dto<TReturn>(Expression<Func<T, TReturn>> select)
        {
            if (select != null)
            {
                var body = select.Body;
                if (!(body is NewExpression n && n.Arguments.Count == 0 && typeof(TReturn).IsClass)
                    && !(body is MemberInitExpression mi && mi.Bindings.Count == 0 && mi.NewExpression.Arguments.Count == 0))
                    return select;
            }
            if (typeof(TReturn) == typeof(T)) return (Expression<Func<T, TReturn>>)(object)(Expression<Func<T, T>>)(a => a);
            var a = Expression.Parameter(typeof(T), "a");
            var bindings = new List<MemberBinding>();
            foreach (var to in typeof(TReturn).GetProperties().Where(p => p.CanWrite))
            {
                var from = typeof(T).GetProperty(to.Name);
                if (from == null || !from.CanRead || !Mapper.IsScalar(from.PropertyType) && from.PropertyType != to.PropertyType) continue;
                Expression value = Expression.Property(a, from);
                if (from.PropertyType != to.PropertyType)
                {
                    try { value = Expression.Convert(value, to.PropertyType); } catch (InvalidOperationException) { continue; }
                }
                bindings.Add(Expression.Bind(to, value));
            }
            return Expression.Lambda<Func<T, TReturn>>(Expression.MemberInit(Expression.New(typeof(TReturn)), bindings), a);
        }

        public DataTable ToDataTable()
        {
            var rows = ToList();
            var dt = new DataTable();
            var cols = _orm.Mapper.Table(typeof(T)).Columns;
            foreach (var c in cols) dt.Columns.Add(c.Name, Nullable.GetUnderlyingType(c.CsType) ?? c.CsType);
            foreach (var r in rows) dt.Rows.Add(cols.Select(c => c.Property.GetValue(r) ?? DBNull.Value).ToArray());
            return dt;
        }

        public T First() => Run(dc => Query(dc).Take(1).FirstOrDefault());
        public TReturn First<TReturn>(Expression<Func<T, TReturn>> select) => Run(dc => Query(dc).Select(Dto(select)).Take(1).FirstOrDefault());
        public TDto First<TDto>() => Run(dc => Query(dc).Select(Dto<TDto>(null)).Take(1).FirstOrDefault());
        public T ToOne() => First();
        public TReturn ToOne<TReturn>(Expression<Func<T, TReturn>> select) => First(select);

        public string ToSql()
        {
            using (var dc = _orm.Open()) return Query(dc).ToSqlQuery(new SqlGenerationOptions { InlineParameters = _orm.NoneCommandParameter }).Sql;
        }

        public Task<List<T>> ToListAsync() => Task.Run(() => ToList());
        public Task<List<TReturn>> ToListAsync<TReturn>(Expression<Func<T, TReturn>> select) => Task.Run(() => ToList(select));
        public Task<T> FirstAsync() => Task.Run(() => First());
        public Task<T> ToOneAsync() => Task.Run(() => ToOne());
        public Task<long> CountAsync() => Task.Run(() => Count());
        public Task<bool> AnyAsync() => Task.Run(() => Any());

        /// <summary>The groups are read with their row count; the caller's selector then runs on each.</summary>
        class Grouping<TKey, TValue> : ISelectGrouping<TKey, TValue> where TValue : class
        {
            readonly Select<TValue> _select; readonly Expression<Func<TValue, TKey>> _key;
            public Grouping(Select<TValue> select, Expression<Func<TValue, TKey>> key) { _select = select; _key = key; }

            public List<TReturn> ToList<TReturn>(Expression<Func<ISelectGroupingAggregate<TKey, TValue>, TReturn>> select)
            {
                var groups = _select.Run(dc => _select.Query(dc, false, false).GroupBy(_key).Select(g => new { g.Key, Count = g.LongCount() }).ToList());
                var f = select.Compile();
                return groups.Select(g => f(new Aggregate<TKey, TValue>(g.Key, g.Count))).ToList();
            }
        }

        class Aggregate<TKey, TValue> : ISelectGroupingAggregate<TKey, TValue>
        {
            readonly long _count;
            public Aggregate(TKey key, long count) { Key = key; _count = count; }
            public TKey Key { get; }
            public TValue Value => default;
            public long Count() => _count;
        }
    }
}
