using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Reflection;
using System.Threading.Tasks;
using FreeSql;

namespace DORVOLIO.Services
{
    /// <summary>
    /// What the program's list forms bind on their data service (FormDI, FormSpecList, FormInvoiceSerial,
    /// FormCategoriesEdit, FormMiniWebAPP): the title, the search text, one page after another of T from the store
    /// (_itemList), the record counter and whether more pages follow, the row being edited and its saving.
    /// PropertyChanged is raised by Fody for each property.
    /// </summary>
    public class DataServiceBase<T> : INotifyPropertyChanged where T : class
    {
        public event PropertyChangedEventHandler PropertyChanged;

        protected IFreeSql fsql;

        public string Title { get; set; } = typeof(T).Name;
        public string SearchText { get; set; } = "";
        public List<T> _itemList { get; set; } = new List<T>();
        public T objOneItem { get; set; }
        /// <summary>Empty after a save that worked, else why it failed.</summary>
        public string SaveItemErrorMsg { get; set; }
        public long 记录数量 { get; set; }
        public int 页码 { get; set; } = 1;
        public int 每页数量 { get; set; } = 20;
        /// <summary>One query gives every row (no pages).</summary>
        public bool 加载全部 { get; set; }
        /// <summary>The field the list is sorted by (a property of T; empty: the store's order) and its direction.</summary>
        public string 排序字段 { get; set; } = "";
        public bool 逆序 { get; set; }
        /// <summary>The properties of T the list may be sorted by.</summary>
        public List<string> Options { get; } = typeof(T).GetProperties().Where(p => p.GetCustomAttribute<FreeSql.DataAnnotations.ColumnAttribute>()?.IsIgnore != true && Type.GetTypeCode(Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType) != TypeCode.Object).Select(p => p.Name).ToList();

        public string Ctrl记录 => $"{_itemList.Count}/{记录数量}";
        public bool Ctrl后一页 => !加载全部 && 页码 * 每页数量 < 记录数量;

        /// <summary>
        /// Takes the store and the form's options: the table of T made or given its new columns, the first search run.
        /// (创建自定义字段, 创建自定义工具菜单 and 调试 are the form's own options; every caller leaves 调试 off.)
        /// </summary>
        public virtual Task Init(IFreeSql fsql, bool 进入窗体时自动搜索 = true, bool 创建自定义字段 = false, bool 创建自定义工具菜单 = false,
            bool 由基类创建表并添加字段 = false, int 每页数量 = 20, bool 加载全部 = false, bool 逆序 = false, bool 调试 = false)
        {
            this.fsql = fsql;
            this.每页数量 = 每页数量;
            this.加载全部 = 加载全部;
            this.逆序 = 逆序;
            if (由基类创建表并添加字段) fsql.CodeFirst.SyncStructure(typeof(T));
            if (进入窗体时自动搜索) 搜索();
            return Task.FromResult(0);
        }

        /// <summary>The rows the search text (and a service's own filters) select, sorted.</summary>
        protected virtual ISelect<T> 查询() => fsql.Select<T>();

        /// <summary>Sorted by 排序字段 when it names one of Options (so the name is safe in the SQL).</summary>
        ISelect<T> 排序(ISelect<T> q) =>
            string.IsNullOrEmpty(排序字段) || !Options.Contains(排序字段) ? q : q.OrderBy(排序字段 + (逆序 ? " DESC" : ""));

        List<T> 读取页(int 页)
        {
            var q = 排序(查询()).Count(out var n);
            记录数量 = n;
            return 加载全部 ? q.ToList() : q.Page(页, 每页数量).ToList();
        }

        /// <summary>The first page of what the search selects.</summary>
        public void 搜索()
        {
            if (fsql == null) return;
            页码 = 1;
            _itemList = 读取页(1);
        }

        /// <summary>The search cleared and the list read again.</summary>
        public void Reset()
        {
            SearchText = "";
            搜索();
        }

        /// <summary>The next page in place of this one.</summary>
        public void 后一页()
        {
            if (!Ctrl后一页) return;
            页码++;
            _itemList = 读取页(页码);
        }

        /// <summary>The next page added below the rows shown.</summary>
        public void LoadMore()
        {
            if (!Ctrl后一页) return;
            页码++;
            _itemList = _itemList.Concat(读取页(页码)).ToList();
        }

        /// <summary>Writes objOneItem (a new row is inserted and gets its key); SaveItemErrorMsg tells how it went.</summary>
        public virtual Task SaveItem()
        {
            SaveItemErrorMsg = "";
            if (objOneItem == null || fsql == null) return Task.FromResult(0);
            try
            {
                fsql.GetRepository<T>().InsertOrUpdate(objOneItem);
            }
            catch (Exception ex)
            {
                SaveItemErrorMsg = ex.Message;
            }
            return Task.FromResult(0);
        }
    }
}
