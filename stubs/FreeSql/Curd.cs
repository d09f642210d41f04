// Stands in for FreeSql's IInsert, IUpdate, IDelete and IInsertOrUpdate: each call is kept and the
// statement is run through linq2db when Execute… is called; AuditValue is raised per column value.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using System.Threading.Tasks;
using FreeSql.Aop;
using FreeSql.Internal.Model;
using LinqToDB;
using LinqToDB.Data;
using LinqToDB.Linq;
using LinqToDB.Mapping;

namespace FreeSql
{
    internal static class Curd
    {
        /// <summary>Property names that a columns selector names: a => a.X, new { a.X, a.Y }, new object[] { a.X }.</summary>
        public static HashSet<string> Names(LambdaExpression columns)
        {
            var names = new HashSet<string>();
            void Walk(Expression e)
            {
                switch (e)
                {
                    case UnaryExpression u: Walk(u.Operand); break;
                    case MemberExpression m: names.Add(m.Member.Name); break;
                    case NewExpression n: foreach (var a in n.Arguments) Walk(a); break;
                    case NewArrayExpression na: foreach (var a in na.Expressions) Walk(a); break;
                    case MemberInitExpression mi: foreach (var b in mi.Bindings.OfType<MemberAssignment>()) names.Add(b.Member.Name); break;
                }
            }
            Walk(columns.Body);
            return names;
        }

        public static Expression Strip(Expression e)
        {
            while (e is UnaryExpression u && (u.NodeType == ExpressionType.Convert || u.NodeType == ExpressionType.ConvertChecked)) e = u.Operand;
            return e;
        }

        /// <summary>Raises AuditValue for each column of item and writes back a value the handler changed.</summary>
        public static void Audit(FreeSqlImpl orm, object item, AuditValueType type)
        {
            if (!orm.AopImpl.HasAuditValue || item == null) return;
            foreach (var c in orm.Mapper.Table(item.GetType()).Columns)
            {
                var e = new AuditValueEventArgs { AuditValueType = type, Column = c.Info, Property = c.Property, Object = item, _value = c.Property.GetValue(item) };
                orm.AopImpl.Raise(e);
                if (e.ValueIsChanged) c.Property.SetValue(item, Mapper.ChangeType(e.Value, c.CsType));
            }
        }
    }

    internal class Insert<T> : IInsert<T> where T : class
    {
        readonly FreeSqlImpl _orm;
        readonly List<T> _source = new List<T>();
        HashSet<string> _only, _ignore = new HashSet<string>();
        bool _identity;
        int _batch;
        Action<BatchProgressStatus<T>> _progress;
        public Insert(FreeSqlImpl orm) { _orm = orm; }

        public IInsert<T> AppendData(T source) { if (source != null) _source.Add(source); return this; }
        public IInsert<T> AppendData(IEnumerable<T> source) { if (source != null) _source.AddRange(source.Where(a => a != null)); return this; }
        public IInsert<T> InsertIdentity() { _identity = true; return this; }
        public IInsert<T> IgnoreColumns(Expression<Func<T, object>> columns) { _ignore.UnionWith(Curd.Names(columns)); return this; }
        public IInsert<T> IgnoreColumns(string[] columns) { _ignore.UnionWith(columns); return this; }
        public IInsert<T> InsertColumns(Expression<Func<T, object>> columns) { (_only = _only ?? new HashSet<string>()).UnionWith(Curd.Names(columns)); return this; }
        public IInsert<T> InsertColumns(string[] columns) { (_only = _only ?? new HashSet<string>()).UnionWith(columns); return this; }
        public IInsert<T> BatchOptions(int valuesLimit, int parameterLimit, bool autoTransaction = true) { _batch = valuesLimit; return this; }
        public IInsert<T> BatchProgress(Action<BatchProgressStatus<T>> callback) { _progress = callback; return this; }
        public IInsert<T> CommandTimeout(int timeout) => this;

        bool Filter(T entity, ColumnDescriptor c) => (_only == null || _only.Contains(c.MemberName)) && !_ignore.Contains(c.MemberName);

        /// <summary>Inserts every row (in one transaction when there are several); gives the rows and the last identity.</summary>
        long Execute(bool identity, Action<T, long> onIdentity = null)
        {
            if (_source.Count == 0) return 0;
            var guids = _orm.Mapper.Table(typeof(T)).Primary.Where(c => c.CsType == typeof(Guid) || c.CsType == typeof(Guid?)).ToList();
            foreach (var item in _source)
            {
                foreach (var g in guids)   // an empty Guid key gets a new time-ordered one, as FreeSql does
                    if (((Guid?)g.Property.GetValue(item) ?? Guid.Empty) == Guid.Empty) g.Property.SetValue(item, FreeUtil.NewMongodbId());
                Curd.Audit(_orm, item, AuditValueType.Insert);
            }
            var size = _batch > 0 ? _batch : _source.Count;
            var chunks = _source.Select((item, i) => new { item, i }).GroupBy(x => x.i / size, x => x.item).Select(g => g.ToArray()).ToList();
            return _orm.Run(typeof(T), CurdType.Insert, dc =>
            {
                var own = dc.Transaction == null && _source.Count > 1;
                if (own) dc.BeginTransaction();
                try
                {
                    long result = 0;
                    for (var n = 0; n < chunks.Count; n++)
                    {
                        if (_identity)
                            result += dc.BulkCopy(new BulkCopyOptions { KeepIdentity = true, BulkCopyType = BulkCopyType.MultipleRows }, chunks[n]).RowsCopied;
                        else
                            foreach (var item in chunks[n])
                            {
                                if (identity)
                                {
                                    result = dc.InsertWithInt64Identity(item, Filter);
                                    onIdentity?.Invoke(item, result);
                                }
                                else result += dc.Insert(item, Filter);
                            }
                        _progress?.Invoke(new BatchProgressStatus<T>(chunks[n], n + 1, chunks.Count));
                    }
                    if (own) dc.CommitTransaction();
                    return result;
                }
                catch
                {
                    if (own) dc.RollbackTransaction();
                    throw;
                }
            });
        }

        public int ExecuteAffrows() => (int)Execute(false);
        public long ExecuteIdentity() => Execute(true);

        public List<T> ExecuteInserted()
        {
            var idc = _orm.Mapper.Table(typeof(T)).Identity;
            Execute(idc != null, (item, id) => idc.Property.SetValue(item, Mapper.ChangeType(id, idc.CsType)));
            return _source.ToList();
        }

        public Task<int> ExecuteAffrowsAsync() => Task.Run(() => ExecuteAffrows());
        public Task<long> ExecuteIdentityAsync() => Task.Run(() => ExecuteIdentity());
    }

    internal class Update<T> : IUpdate<T> where T : class
    {
        readonly FreeSqlImpl _orm;
        readonly List<T> _source = new List<T>();
        readonly List<KeyValuePair<LambdaExpression, LambdaExpression>> _sets = new List<KeyValuePair<LambdaExpression, LambdaExpression>>();
        readonly List<Expression<Func<T, bool>>> _wheres = new List<Expression<Func<T, bool>>>();
        HashSet<string> _only, _ignore = new HashSet<string>();
        public Update(FreeSqlImpl orm) { _orm = orm; }

        public IUpdate<T> SetSource(T source) { if (source != null) _source.Add(source); return this; }
        public IUpdate<T> SetSource(IEnumerable<T> source) { if (source != null) _source.AddRange(source.Where(a => a != null)); return this; }

        public IUpdate<T> Set<TMember>(Expression<Func<T, TMember>> column, TMember value)
        {
            AddSet(Curd.Strip(column.Body), Expression.Constant(value, typeof(TMember)), column.Parameters[0]);
            return this;
        }

        /// <summary>a => a.X == v sets X; a => a.X + v (or -) adds to X; a => new T { X = …, … } sets each; a => a.X.Substring(…) sets X to it.</summary>
        public IUpdate<T> Set<TMember>(Expression<Func<T, TMember>> exp)
        {
            var p = exp.Parameters[0];
            var body = Curd.Strip(exp.Body);
            switch (body)
            {
                case MemberInitExpression mi:
                    foreach (var b in mi.Bindings.OfType<MemberAssignment>()) AddSet(Expression.MakeMemberAccess(p, b.Member), b.Expression, p);
                    break;
                case NewExpression n when n.Members != null:
                    for (var i = 0; i < n.Members.Count; i++) AddSet(Expression.MakeMemberAccess(p, typeof(T).GetProperty(n.Members[i].Name)), n.Arguments[i], p);
                    break;
                case BinaryExpression be when be.NodeType == ExpressionType.Equal:
                    var left = Curd.Strip(be.Left);
                    if (left is MethodCallExpression vb && vb.Method.Name == "CompareString" && vb.Arguments.Count == 3)   // Visual Basic's string =
                        AddSet(Curd.Strip(vb.Arguments[0]), vb.Arguments[1], p);
                    else
                        AddSet(left, be.Right, p);
                    break;
                case BinaryExpression be:
                    AddSet(Curd.Strip(be.Left), body, p);
                    break;
                case MethodCallExpression call when call.Object != null && Curd.Strip(call.Object) is MemberExpression:
                    AddSet(Curd.Strip(call.Object), body, p);
                    break;
                default:
                    throw new NotSupportedException("FreeSql: Set(" + exp + ") is not an assignment");
            }
            return this;
        }

        void AddSet(Expression member, Expression value, ParameterExpression p)
        {
            if (!(member is MemberExpression m) || !(m.Expression is ParameterExpression))
                throw new NotSupportedException("FreeSql: Set needs a column of the entity, not " + member);
            var type = ((PropertyInfo)m.Member).PropertyType;
            value = Curd.Strip(value);
            if (value.Type != type) value = Expression.Convert(value, type);
            _sets.Add(new KeyValuePair<LambdaExpression, LambdaExpression>(Expression.Lambda(m, p), Expression.Lambda(value, p)));
        }

        public IUpdate<T> SetIf<TMember>(bool condition, Expression<Func<T, TMember>> column, TMember value) => condition ? Set(column, value) : this;
        public IUpdate<T> SetIf<TMember>(bool condition, Expression<Func<T, TMember>> exp) => condition ? Set(exp) : this;

        /// <summary>Each property of dto (or key of a dictionary) sets the column of that name.</summary>
        public IUpdate<T> SetDto(object dto)
        {
            if (dto == null) return this;
            var map = _orm.Mapper.Table(typeof(T));
            var p = Expression.Parameter(typeof(T), "a");
            IEnumerable<KeyValuePair<string, object>> pairs = dto is IDictionary d
                ? d.Keys.Cast<object>().Select(k => new KeyValuePair<string, object>(k.ToString(), d[k]))
                : dto.GetType().GetProperties().Select(x => new KeyValuePair<string, object>(x.Name, x.GetValue(dto)));
            foreach (var kv in pairs)
            {
                var col = map.Find(kv.Key);
                if (col == null || col.IsPrimary) continue;
                AddSet(Expression.Property(p, col.Property), Expression.Constant(Mapper.ChangeType(kv.Value, col.CsType), col.CsType), p);
            }
            return this;
        }

        public IUpdate<T> UpdateColumns(Expression<Func<T, object>> columns) { (_only = _only ?? new HashSet<string>()).UnionWith(Curd.Names(columns)); return this; }
        public IUpdate<T> UpdateColumns(string[] columns) { (_only = _only ?? new HashSet<string>()).UnionWith(columns); return this; }
        public IUpdate<T> IgnoreColumns(Expression<Func<T, object>> columns) { _ignore.UnionWith(Curd.Names(columns)); return this; }
        public IUpdate<T> IgnoreColumns(string[] columns) { _ignore.UnionWith(columns); return this; }
        public IUpdate<T> Where(Expression<Func<T, bool>> exp) { if (exp != null) _wheres.Add(exp); return this; }
        public IUpdate<T> Where(string sql, object parms = null) => Where(Select<T>.RawWhere<T>(sql, parms));
        public IUpdate<T> Where(T item) => Where(_orm.Dywhere<T>(item));
        public IUpdate<T> Where(IEnumerable<T> items) => Where(_orm.Dywhere<T>(items.ToList()));
        public IUpdate<T> WhereIf(bool condition, Expression<Func<T, bool>> exp) => condition ? Where(exp) : this;
        public IUpdate<T> CommandTimeout(int timeout) => this;

        bool Filter(T entity, ColumnDescriptor c) => (_only == null || _only.Contains(c.MemberName)) && !_ignore.Contains(c.MemberName);

        static readonly MethodInfo SetMethod = typeof(LinqExtensions).GetMethods().First(m => m.Name == nameof(LinqExtensions.Set)
            && m.GetParameters().Length == 3 && m.GetParameters()[0].ParameterType.Name.StartsWith("IUpdatable")
            && m.GetParameters()[2].ParameterType.IsGenericType && m.GetParameters()[2].ParameterType.GetGenericArguments()[0].GetGenericArguments().Length == 2);

        IUpdatable<T> Updatable(DataConnection dc, IEnumerable<Expression<Func<T, bool>>> wheres)
        {
            IQueryable<T> q = dc.GetTable<T>();
            foreach (var w in wheres) q = q.Where(w);
            var u = q.AsUpdatable();
            foreach (var s in _sets)
                u = (IUpdatable<T>)SetMethod.MakeGenericMethod(typeof(T), s.Key.ReturnType).Invoke(null, new object[] { u, s.Key, s.Value });
            return u;
        }

        public int ExecuteAffrows()
        {
            if (_source.Count == 0 && (_sets.Count == 0 || _wheres.Count == 0)) return 0;   // never the whole table
            foreach (var item in _source) Curd.Audit(_orm, item, AuditValueType.Update);
            return _orm.Run(typeof(T), CurdType.Update, dc =>
            {
                var n = 0;
                foreach (var item in _source)
                {
                    var key = _orm.Dywhere<T>(item);
                    if (_wheres.Count > 0 && !_wheres.Aggregate(dc.GetTable<T>().Where(key), (q, w) => q.Where(w)).Any()) continue;
                    n += dc.Update(item, Filter);
                }
                if (_sets.Count > 0)
                    n = Math.Max(n, Updatable(dc, _source.Count > 0 ? _wheres.Append(_orm.Dywhere<T>(_source)) : _wheres).Update());
                return n;
            });
        }

        public List<T> ExecuteUpdated()
        {
            ExecuteAffrows();
            if (_source.Count > 0) return _source.ToList();
            var s = new Select<T>(_orm);
            foreach (var w in _wheres) s.Where(w);
            return s.ToList();
        }

        /// <summary>The UPDATE of the Set/SetDto calls with the values in the text.</summary>
        public string ToSql()
        {
            using (var dc = _orm.Open()) return Updatable(dc, _wheres).ToSqlQuery(new SqlGenerationOptions { InlineParameters = true }).Sql;
        }

        public Task<int> ExecuteAffrowsAsync() => Task.Run(() => ExecuteAffrows());
    }

    internal class Delete<T> : IDelete<T> where T : class
    {
        readonly FreeSqlImpl _orm;
        readonly List<Expression<Func<T, bool>>> _wheres = new List<Expression<Func<T, bool>>>();
        public Delete(FreeSqlImpl orm) { _orm = orm; }

        public IDelete<T> Where(Expression<Func<T, bool>> exp) { if (exp != null) _wheres.Add(exp); return this; }
        public IDelete<T> Where(string sql, object parms = null) => Where(Select<T>.RawWhere<T>(sql, parms));
        public IDelete<T> Where(T item) => Where(_orm.Dywhere<T>(item));
        public IDelete<T> Where(IEnumerable<T> items) => Where(_orm.Dywhere<T>(items.ToList()));
        public IDelete<T> WhereIf(bool condition, Expression<Func<T, bool>> exp) => condition ? Where(exp) : this;

        IQueryable<T> Query(DataConnection dc) => _wheres.Aggregate((IQueryable<T>)dc.GetTable<T>(), (q, w) => q.Where(w));

        /// <summary>Without a condition nothing is deleted, as in FreeSql.</summary>
        public int ExecuteAffrows() => _wheres.Count == 0 ? 0 : _orm.Run(typeof(T), CurdType.Delete, dc => Query(dc).Delete());

        public List<T> ExecuteDeleted()
        {
            if (_wheres.Count == 0) return new List<T>();
            return _orm.Run(typeof(T), CurdType.Delete, dc =>
            {
                var rows = Query(dc).ToList();
                Query(dc).Delete();
                return rows;
            });
        }

        public Task<int> ExecuteAffrowsAsync() => Task.Run(() => ExecuteAffrows());
    }

    internal class InsertOrUpdate<T> : IInsertOrUpdate<T> where T : class
    {
        readonly FreeSqlImpl _orm;
        readonly List<T> _source = new List<T>();
        bool _doNothing;
        HashSet<string> _only;
        public InsertOrUpdate(FreeSqlImpl orm) { _orm = orm; }

        public IInsertOrUpdate<T> SetSource(T source) { if (source != null) _source.Add(source); return this; }
        public IInsertOrUpdate<T> SetSource(IEnumerable<T> source) { if (source != null) _source.AddRange(source.Where(a => a != null)); return this; }
        public IInsertOrUpdate<T> IfExistsDoNothing() { _doNothing = true; return this; }
        public IInsertOrUpdate<T> UpdateColumns(Expression<Func<T, object>> columns) { (_only = _only ?? new HashSet<string>()).UnionWith(Curd.Names(columns)); return this; }
        public IInsertOrUpdate<T> UpdateColumns(string[] columns) { (_only = _only ?? new HashSet<string>()).UnionWith(columns); return this; }

        /// <summary>A row whose primary key is found is updated (or left, with IfExistsDoNothing); the others are inserted.</summary>
        public int ExecuteAffrows()
        {
            var n = 0;
            foreach (var item in _source)
            {
                if (new Select<T>(_orm).Where(_orm.Dywhere<T>(item)).Any())
                {
                    if (_doNothing) continue;
                    var u = new Update<T>(_orm).SetSource(item);
                    if (_only != null) u.UpdateColumns(_only.ToArray());
                    n += u.ExecuteAffrows();
                }
                else n += new Insert<T>(_orm).AppendData(item).ExecuteAffrows();
            }
            return n;
        }

        public Task<int> ExecuteAffrowsAsync() => Task.Run(() => ExecuteAffrows());
    }
}
