// Stands in for FreeSql's public interfaces: only the members that this program's callers use.
// The work behind them is in FreeSqlImpl.cs, Select.cs, Curd.cs, Ado.cs and CodeFirst.cs.
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Linq.Expressions;
using System.Threading.Tasks;
using FreeSql.Aop;
using FreeSql;
using FreeSql.Internal.Model;

/// <summary>FreeSql's main object; like the original it stands in the global namespace.</summary>
public interface IFreeSql : IDisposable
{
    ISelect<T> Select<T>() where T : class;
    ISelect<T> Select<T>(object dywhere) where T : class;
    IInsert<T> Insert<T>() where T : class;
    IInsert<T> Insert<T>(T source) where T : class;
    IInsert<T> Insert<T>(T[] source) where T : class;
    IInsert<T> Insert<T>(List<T> source) where T : class;
    IInsert<T> Insert<T>(IEnumerable<T> source) where T : class;
    IUpdate<T> Update<T>() where T : class;
    IUpdate<T> Update<T>(object dywhere) where T : class;
    IDelete<T> Delete<T>() where T : class;
    IDelete<T> Delete<T>(object dywhere) where T : class;
    IInsertOrUpdate<T> InsertOrUpdate<T>() where T : class;
    void Transaction(Action handler);
    IAdo Ado { get; }
    IAop Aop { get; }
    ICodeFirst CodeFirst { get; }
}

namespace FreeSql
{
    public enum DataType { MySql, SqlServer, PostgreSQL, Oracle, Sqlite }

    public interface ISelect<T> where T : class
    {
        ISelect<T> Where(Expression<Func<T, bool>> exp);
        ISelect<T> Where(string sql, object parms = null);
        ISelect<T> WhereIf(bool condition, Expression<Func<T, bool>> exp);
        ISelect<T> WhereIf(bool condition, string sql, object parms = null);
        ISelect<T> OrderBy<TMember>(Expression<Func<T, TMember>> column);
        ISelect<T> OrderBy(string sql, object parms = null);
        ISelect<T> OrderByIf<TMember>(bool condition, Expression<Func<T, TMember>> column, bool descending = false);
        ISelect<T> OrderByDescending<TMember>(Expression<Func<T, TMember>> column);
        ISelect<T> Include<TNavigate>(Expression<Func<T, TNavigate>> navigateSelector) where TNavigate : class;
        ISelect<T> IncludeMany<TNavigate>(Expression<Func<T, IEnumerable<TNavigate>>> navigateSelector, Action<ISelect<TNavigate>> then = null) where TNavigate : class;
        ISelect<T> LeftJoin(Expression<Func<T, bool>> exp);
        ISelect<T> InnerJoin(Expression<Func<T, bool>> exp);
        ISelect<T> Distinct();
        ISelect<T> Page(int pageNumber, int pageSize);
        ISelect<T> Limit(int limit);
        ISelect<T> Take(int limit);
        ISelect<T> Skip(int offset);
        ISelect<T> Offset(int offset);
        ISelect<T> Count(out long count);
        ISelectGrouping<TKey, T> GroupBy<TKey>(Expression<Func<T, TKey>> exp);
        IUpdate<T> ToUpdate();
        IDelete<T> ToDelete();

        long Count();
        bool Any();
        bool Any(Expression<Func<T, bool>> exp);
        TMember Max<TMember>(Expression<Func<T, TMember>> column);
        TMember Min<TMember>(Expression<Func<T, TMember>> column);
        decimal Sum<TMember>(Expression<Func<T, TMember>> column);
        double Avg<TMember>(Expression<Func<T, TMember>> column);
        List<T> ToList();
        List<T> ToList(bool includeNestedMembers);
        List<TReturn> ToList<TReturn>(Expression<Func<T, TReturn>> select);
        List<TDto> ToList<TDto>();
        DataTable ToDataTable();
        T First();
        TReturn First<TReturn>(Expression<Func<T, TReturn>> select);
        TDto First<TDto>();
        T ToOne();
        TReturn ToOne<TReturn>(Expression<Func<T, TReturn>> select);
        string ToSql();

        Task<List<T>> ToListAsync();
        Task<List<TReturn>> ToListAsync<TReturn>(Expression<Func<T, TReturn>> select);
        Task<T> FirstAsync();
        Task<T> ToOneAsync();
        Task<long> CountAsync();
        Task<bool> AnyAsync();
    }

    public interface ISelectGrouping<TKey, TValue>
    {
        List<TReturn> ToList<TReturn>(Expression<Func<ISelectGroupingAggregate<TKey, TValue>, TReturn>> select);
    }

    public interface ISelectGroupingAggregate<TKey, TValue>
    {
        TKey Key { get; }
        TValue Value { get; }
        long Count();
    }

    public interface IInsert<T> where T : class
    {
        IInsert<T> AppendData(T source);
        IInsert<T> AppendData(IEnumerable<T> source);
        IInsert<T> InsertIdentity();
        IInsert<T> IgnoreColumns(Expression<Func<T, object>> columns);
        IInsert<T> IgnoreColumns(string[] columns);
        IInsert<T> InsertColumns(Expression<Func<T, object>> columns);
        IInsert<T> InsertColumns(string[] columns);
        IInsert<T> BatchOptions(int valuesLimit, int parameterLimit, bool autoTransaction = true);
        IInsert<T> BatchProgress(Action<BatchProgressStatus<T>> callback);
        IInsert<T> CommandTimeout(int timeout);
        int ExecuteAffrows();
        long ExecuteIdentity();
        List<T> ExecuteInserted();
        Task<int> ExecuteAffrowsAsync();
        Task<long> ExecuteIdentityAsync();
    }

    public interface IUpdate<T> where T : class
    {
        IUpdate<T> SetSource(T source);
        IUpdate<T> SetSource(IEnumerable<T> source);
        IUpdate<T> Set<TMember>(Expression<Func<T, TMember>> column, TMember value);
        IUpdate<T> Set<TMember>(Expression<Func<T, TMember>> exp);
        IUpdate<T> SetIf<TMember>(bool condition, Expression<Func<T, TMember>> column, TMember value);
        IUpdate<T> SetIf<TMember>(bool condition, Expression<Func<T, TMember>> exp);
        IUpdate<T> SetDto(object dto);
        IUpdate<T> UpdateColumns(Expression<Func<T, object>> columns);
        IUpdate<T> UpdateColumns(string[] columns);
        IUpdate<T> IgnoreColumns(Expression<Func<T, object>> columns);
        IUpdate<T> IgnoreColumns(string[] columns);
        IUpdate<T> Where(Expression<Func<T, bool>> exp);
        IUpdate<T> Where(string sql, object parms = null);
        IUpdate<T> Where(T item);
        IUpdate<T> Where(IEnumerable<T> items);
        IUpdate<T> WhereIf(bool condition, Expression<Func<T, bool>> exp);
        IUpdate<T> CommandTimeout(int timeout);
        int ExecuteAffrows();
        List<T> ExecuteUpdated();
        string ToSql();
        Task<int> ExecuteAffrowsAsync();
    }

    public interface IDelete<T> where T : class
    {
        IDelete<T> Where(Expression<Func<T, bool>> exp);
        IDelete<T> Where(string sql, object parms = null);
        IDelete<T> Where(T item);
        IDelete<T> Where(IEnumerable<T> items);
        IDelete<T> WhereIf(bool condition, Expression<Func<T, bool>> exp);
        int ExecuteAffrows();
        List<T> ExecuteDeleted();
        Task<int> ExecuteAffrowsAsync();
    }

    public interface IInsertOrUpdate<T> where T : class
    {
        IInsertOrUpdate<T> SetSource(T source);
        IInsertOrUpdate<T> SetSource(IEnumerable<T> source);
        IInsertOrUpdate<T> IfExistsDoNothing();
        IInsertOrUpdate<T> UpdateColumns(Expression<Func<T, object>> columns);
        IInsertOrUpdate<T> UpdateColumns(string[] columns);
        int ExecuteAffrows();
        Task<int> ExecuteAffrowsAsync();
    }

    public interface IAdo
    {
        DataType DataType { get; }
        string ConnectionString { get; }
        IObjectPool MasterPool { get; }
        int ExecuteNonQuery(string cmdText, object parms = null);
        object ExecuteScalar(string cmdText, object parms = null);
        DataTable ExecuteDataTable(string cmdText, object parms = null);
        DataSet ExecuteDataSet(string cmdText, object parms = null);
        void ExecuteReader(Action<FetchCallbackArgs<DbDataReader>> fetchHandler, string cmdText, object parms = null);
        List<T> Query<T>(string cmdText, object parms = null);
        T QuerySingle<T>(string cmdText, object parms = null);
        Task<int> ExecuteNonQueryAsync(string cmdText, object parms = null);
        Task<object> ExecuteScalarAsync(string cmdText, object parms = null);
        Task<DataTable> ExecuteDataTableAsync(string cmdText, object parms = null);
        Task<List<T>> QueryAsync<T>(string cmdText, object parms = null);
        AdoCommandFluent CommandFluent(string cmdText, object parms = null);
    }

    public interface IObjectPool
    {
        string Statistics { get; }
    }

    public class FetchCallbackArgs<TReader>
    {
        public TReader Object { get; set; }
        public bool IsBreak { get; set; }
    }

    public interface ICodeFirst
    {
        bool IsAutoSyncStructure { get; set; }
        bool SyncStructure<TEntity>();
        bool SyncStructure(params Type[] entityTypes);
    }

    public interface IAop
    {
        event EventHandler<CommandBeforeEventArgs> CommandBefore;
        event EventHandler<CommandAfterEventArgs> CommandAfter;
        event EventHandler<AuditValueEventArgs> AuditValue;
        event EventHandler<ConfigEntityEventArgs> ConfigEntity;
        event EventHandler<ConfigEntityPropertyEventArgs> ConfigEntityProperty;
        event EventHandler<CurdBeforeEventArgs> CurdBefore;
        event EventHandler<CurdAfterEventArgs> CurdAfter;
    }

    /// <summary>Stands in for FreeSql.Repository's repository: the entity's CRUD through one object.</summary>
    public interface IBaseRepository<TEntity> where TEntity : class
    {
        IFreeSql Orm { get; }
        ISelect<TEntity> Select { get; }
        ISelect<TEntity> Where(Expression<Func<TEntity, bool>> exp);
        ISelect<TEntity> WhereIf(bool condition, Expression<Func<TEntity, bool>> exp);
        TEntity Insert(TEntity entity);
        List<TEntity> Insert(IEnumerable<TEntity> entitys);
        int Update(TEntity entity);
        int Update(IEnumerable<TEntity> entitys);
        TEntity InsertOrUpdate(TEntity entity);
        int Delete(TEntity entity);
        int Delete(IEnumerable<TEntity> entitys);
        int Delete(Expression<Func<TEntity, bool>> predicate);
        void Attach(TEntity entity);
        void Attach(IEnumerable<TEntity> entity);
        void BeginEdit(List<TEntity> data);
        int EndEdit(List<TEntity> data = null);
    }
}
