/*
 * Shows Sys_log_All_B records in a read-only grid bound to ItemList, filtered by the search box
 * text against Employye. Every load goes through getData: form load, the refresh button, text
 * changes, scrolling near the bottom and header sorts. It reads pages of 1000 rows through
 * State.fsql, appends them to ItemList and writes "loaded/total" into label1. The Load handler
 * binds the columns and sort handlers, then clears IsFirstLoad.
 */
#nullable disable
using DORVOLIO.i18n;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using DORVOLIO.Winforms;
using FreeSql;
using GalaSoft.MvvmLight.Messaging;
using Microsoft.Extensions.DependencyInjection;
using Newtonsoft.Json;
using System;
using System.Collections.Concurrent;
using System.ComponentModel;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class Form进货Log : FormBase, ServiceCollectionExtension.ITransientDependency
    {
        private BindingList<Sys_log_All_B> ItemList { set; get; } = new();

        private string Title;
        /// <summary>
        /// RefreshData replaces the grid source with whatever this returns, so it must be set
        /// before RefreshData is called.
        /// </summary>
        public Func<object> OnRefresh;
        public Form进货Log(SessionState state) : base(state)
        {
            InitializeComponent();
        }
        public Form进货Log(SessionState state, string title) : base(state)
        {
            InitializeComponent();
            Title = title;
        }

        public void SetTitle(string title)
        {
            this.Text = title;
        }

        public void RefreshData()
        {
            dgv.DataSource = OnRefresh.Invoke();
        }


        #region 加载
        /// <summary>
        /// Keeps the last database sort, so later pages fetched by scrolling use the same order as
        /// the first page.
        /// </summary>
        private string CacheOrderby { get; set; }
        private void getData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
        {
            // The flag is also cleared by a delayed task 3 seconds later, so a call that throws
            // blocks new loads only briefly.
            if (IsBusy) return;
            IsBusy = true;
            Task.Run(async () =>
            {
                await Task.Delay(3000);
                IsBusy = false;
            });
            if (resetOrderby)
            {
                CacheOrderby = null;
            }
            // A plain reload, a full load or a new sort restarts at page 1 with an empty list.
            // Only a scroll request with more set appends the next page.
            if (!more || all || orderby != null)
            {
                Page = 1;
                ItemList.Clear();
            }
            else
            {
                // Every matching row is already loaded, so no further page is fetched.
                if (ItemList.Count >= Count) { IsBusy = false; return; }
                Page++;
            }
            var rlist = State.fsql.Select<Sys_log_All_B>()
                .WhereIf(!string.IsNullOrWhiteSpace(textBox查找.Text), a => a.Employye.Contains(textBox查找.Text))
                ;

            // A new sort such as "OrderDate asc" replaces the cached one. With no cached sort,
            // newest IDs come first.
            CacheOrderby = orderby ?? CacheOrderby;
            if (CacheOrderby != null)
            {
                rlist = rlist.OrderBy(CacheOrderby);
            }
            else
            {
                rlist = rlist.OrderByDescending(a => a.ID);
            }
            if (!all)
            {
                rlist = rlist.Page(Page, 1000);
            }

            // Count receives the total number of matching rows regardless of paging, then ToList
            // fetches the current page.
            var q = rlist.Count(out Count).ToList();
            if (q.Count == 0)
            {
                // An empty result on a fresh load clears the counter. An empty appended page
                // leaves it unchanged.
                if (ItemList.Count == 0) label1.Text = string.Empty;
                IsBusy = false;
                return;
            }
            q.ForEach(ItemList.Add);
            label1.Text = $"{ItemList.Count}/{Count}";
            IsBusy = false;
        }
        private void btn刷新_Click(object sender, EventArgs e)
        {
            getData();
        }
        #endregion

        private void Form抽奖设置_Load(object sender, EventArgs e)
        {
            this.TransFrom();

            
            getData();

            dgv.GenDgvEdit(IsFirstLoad: IsFirstLoad, ItemList: ItemList, editColums: new[]{ 
                "OrderID|60",
                "OrderDate|100",
                "Employye|300|||Left",
                "SubTotal|100"
             }, enableEdit: false);
            
            
            dgv.DGV点击排序();
            dgv.DGV点击排序Handler(new Action<string, string, DataGridView>((columnBindingName, sortMode, dgv) =>
            {
                // With every row loaded, sorting happens in memory. Otherwise the rows are queried
                // again with an order string like "OrderDate desc".
                if (ItemList.Count >= Count)
                {
                    ItemList.Sort<Sys_log_All_B>(columnBindingName, sortMode == "asc");
                }
                else
                {
                    getData(orderby: $"{columnBindingName} {sortMode}");
                }
            }));

            dgv.Scroll += (s, c) =>
            {
                if (c.ScrollOrientation == ScrollOrientation.VerticalScroll)
                {
                    // Triggers once the last screenful is reached. For example, with 1000 rows and
                    // 20 visible, a NewValue of 980 loads page 2.
                    if (c.NewValue >= dgv.RowCount - dgv.DisplayedRowCount(true))
                    {
                        getData(more: true);
                    }
                }
            };

            IsFirstLoad = false;
        }


        private void textBox查找_TextChanged(object sender, EventArgs e)
        {
            getData();
        }

        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            Messenger.Default.Unregister(this);
        }
    }
}
