// Stands in for FreeSql.Repository's repository: the entity's CRUD by its primary key, and
// BeginEdit/EndEdit, which writes back what changed in a list since BeginEdit.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;

namespace FreeSql
{
    internal class BaseRepository<TEntity> : IBaseRepository<TEntity> where TEntity : class
    {
        readonly FreeSqlImpl _orm;
        readonly TableMap _map;
        List<TEntity> _editing;
        Dictionary<string, object[]> _snapshot;

        public BaseRepository(IFreeSql orm) { _orm = (FreeSqlImpl)orm; _map = _orm.Mapper.Table(typeof(TEntity)); }

        public IFreeSql Orm => _orm;
        public ISelect<TEntity> Select => _orm.Select<TEntity>();
        public ISelect<TEntity> Where(Expression<Func<TEntity, bool>> exp) => Select.Where(exp);
        public ISelect<TEntity> WhereIf(bool condition, Expression<Func<TEntity, bool>> exp) => Select.WhereIf(condition, exp);

        public TEntity Insert(TEntity entity)
        {
            var idc = _map.Identity;
            if (idc == null) _orm.Insert(entity).ExecuteAffrows();
            else idc.Property.SetValue(entity, Mapper.ChangeType(_orm.Insert(entity).ExecuteIdentity(), idc.CsType));
            return entity;
        }

        public List<TEntity> Insert(IEnumerable<TEntity> entitys) => entitys.Select(Insert).ToList();
        public int Update(TEntity entity) => _orm.Update<TEntity>().SetSource(entity).ExecuteAffrows();
        public int Update(IEnumerable<TEntity> entitys) => _orm.Update<TEntity>().SetSource(entitys).ExecuteAffrows();

        public TEntity InsertOrUpdate(TEntity entity)
        {
            if (IsNew(entity) || !_orm.Select<TEntity>().Where(_orm.Dywhere<TEntity>(entity)).Any()) return Insert(entity);
            Update(entity);
            return entity;
        }

        bool IsNew(TEntity entity)
        {
            var idc = _map.Identity;
            return idc != null && Convert.ToInt64(idc.Property.GetValue(entity) ?? 0) == 0;
        }

        public int Delete(TEntity entity) => _orm.Delete<TEntity>().Where(entity).ExecuteAffrows();
        public int Delete(IEnumerable<TEntity> entitys) => _orm.Delete<TEntity>().Where(entitys).ExecuteAffrows();
        public int Delete(Expression<Func<TEntity, bool>> predicate) => _orm.Delete<TEntity>().Where(predicate).ExecuteAffrows();
        public void Attach(TEntity entity) { }
        public void Attach(IEnumerable<TEntity> entity) { }

        string Key(TEntity e) => string.Join("|", _map.Primary.Select(c => c.Property.GetValue(e)));
        object[] Values(TEntity e) => _map.Columns.Select(c => c.Property.GetValue(e)).ToArray();

        public void BeginEdit(List<TEntity> data)
        {
            _editing = data;
            _snapshot = new Dictionary<string, object[]>();
            foreach (var e in data) _snapshot[Key(e)] = Values(e);
        }

        /// <summary>Inserts the rows added since BeginEdit, updates the changed ones and deletes the removed ones.</summary>
        public int EndEdit(List<TEntity> data = null)
        {
            data = data ?? _editing;
            if (data == null || _snapshot == null) return 0;
            var n = 0;
            var seen = new HashSet<string>();
            foreach (var e in data)
            {
                var key = Key(e);
                if (IsNew(e) || !_snapshot.TryGetValue(key, out var before)) { Insert(e); n++; continue; }
                seen.Add(key);
                if (!before.SequenceEqual(Values(e))) n += Update(e);
            }
            var gone = _snapshot.Keys.Where(k => !seen.Contains(k)).ToList();
            foreach (var k in gone)
            {
                var values = _snapshot[k];
                var row = (TEntity)Activator.CreateInstance(typeof(TEntity));
                for (var i = 0; i < _map.Columns.Count; i++) _map.Columns[i].Property.SetValue(row, values[i]);
                n += Delete(row);
            }
            _editing = null;
            _snapshot = null;
            return n;
        }
    }
}
