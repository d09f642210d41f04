/*
 * Shows lottery log records in a grid, read from the database through FreeSql in pages of 1000 and
 * filtered by names containing the search text. Refresh, typing in the search box, a header sort
 * and scrolling to the bottom all go through getData. That method keeps the page number, the
 * loaded rows and the cached ordering between calls, so later pages follow the first page's filter
 * and order.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using FreeSql;
using GalaSoft.MvvmLight.Messaging;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using static DORVOLIO.DataGridViewCellExtensions;

namespace DORVOLIO.Winforms
{
    public partial class Form抽奖记录 : FormBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        internal System.Windows.Forms.DataGridView dgv;
        internal System.Windows.Forms.FlowLayoutPanel flpToolbar;
        private System.Windows.Forms.TextBox textBox查找;
        private System.Windows.Forms.Label label1;
        internal RoundButton btn刷新;
        /// <summary>
        /// Ordering text such as "Name asc" kept between calls so appended pages use the same order
        /// as page 1. When it is null, rows are ordered by ID.
        /// </summary>
        private string CacheOrderby { get; set; }
 
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Removes every registration this form holds on the default messenger.
            Messenger.Default.Unregister(this);
        }

        private void Form抽奖记录_Load(object sender, EventArgs e)
        {
            this.TransFrom(true); // 翻译当前界面

            this.dgv.GenDgvEdit(frozenColumns: 2, isFirstLoad: IsFirstLoad, itemLits: ItemList); // itemLits: ItemList, 在这里就是指定:itemlist已经支持inotify实现
            getData(); // 查询数据显示在dgv并绑定
            this.dgv.DGV点击排序(); // 支持点击排序
            this.dgv.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
            {
                // While only some rows are loaded, a local sort would order just those pages, so
                // the query restarts from page 1 in the new order. For example, with Count 2500
                // and 1000 rows loaded, it re-queries; with 2500 of 2500 loaded, it sorts locally.
                if (ItemList.Count < Count) { getData(orderby: columnBindingName + " " + sortMode); } // 按新的排序重新查询, 新查询的结果替换掉
                else
                {
                    // 当数据已经全部显示完毕了就走本地排序
                    ItemList.Sort(columnBindingName, sortMode == "asc");
                }
            });
            this.dgv.Scroll += (s, c) =>
            {
                if (c.ScrollOrientation == ScrollOrientation.VerticalScroll) // 垂直滚动条
                {
                    // Fires once the top visible row reaches the last screenful. For example, with
                    // 1000 rows and 20 fully displayed, it fires at NewValue 980 or more.
                    if (c.NewValue >= (dgv.RowCount - dgv.DisplayedRowCount(true))) { getData(more: true); } // 到达最低端再加载 数据库查询
                }
            };
        }

        #region Fields
        /// <summary>
        /// BindingList raises change events, so the Clear and Add calls in getData show up in the
        /// grid.
        /// </summary>
        private BindingList<LotteryLog> ItemList { get; set; } = new BindingList<LotteryLog>();

        private bool NoEvent { get; set; } = false;

        #endregion

        public Form抽奖记录(SessionState state, ReportService reportService, ImportExportsService importExportsService, AppSettingDataService appSettingDataService) : base(state, reportService, importExportsService, appSettingDataService: appSettingDataService)
        {
            InitializeComponent();
            MessageID = Guid.NewGuid();
        }
        private decimal Lasettotal { get; set; }

        #region 搜索
        private void btn全部_Click(object sender, EventArgs e)
        {
            getData();
        }
        private void btn刷新_Click(object sender, EventArgs e)
        {
            getData();
        }

        private void textBox查找_TextChanged(object sender, EventArgs e)
        {
            getData();
        }
     
        /// <summary>
        ///  从数据库获取数据
        /// </summary>
        /// <param name="more"> 加载更多</param>
        /// <param name="all">是否全部(并不显示)</param>
        /// <param name="orderby">排序条件</param>
        /// <param name="resetOrderby">查询前重置已缓存的排序</param>
        private void getData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
        {
            // Calls made while busy are dropped. Every return below clears the flag; the delayed
            // task clears it after 3 s should the query fail, so loading can never stay locked.
            if (IsBusy) return;
            IsBusy = true;
            Task.Run(async () => { await Task.Delay(3000); IsBusy = false; });
            if (resetOrderby) { CacheOrderby = null; }
            #region 刷新数据
            // A new search, a full load or a new ordering starts again at page 1 with an empty
            // list. Only a plain "more" request appends the next page.
            if (!more || all || orderby != null)
            {
                Page = 1; ItemList.Clear();
            }
            else
            {
                // Count holds the total from the previous query. Once every matching row is
                // loaded, there is nothing left to fetch.
                if (ItemList.Count >= Count) { IsBusy = false; return; }
                Page++;
            }
            string 查找关键字 = textBox查找.Text; // 需要从UI线程中获取
            List<LotteryLog> res;
            var selector = State.fsql.Select<LotteryLog>().WhereIf(!string.IsNullOrWhiteSpace(查找关键字),a=>a.Name.Contains(查找关键字));
            // A given orderby replaces the cached ordering. Passing null keeps the previous one.
            CacheOrderby = orderby ?? CacheOrderby;
            if (CacheOrderby != null)
            {
                selector = selector.OrderBy(CacheOrderby);
            }
            else
            {
                selector = selector.OrderBy(a => a.ID);
            }
            if (!all) selector = selector.Page(Page, 1000);
            // Count receives the total number of matching rows, ignoring paging. The label and the
            // load-more check both use it.
            res = selector.Count(out Count).ToList();
            if (res.Count == 0)
            {
                // An empty page keeps the existing label when rows are already shown. The label is
                // cleared only when nothing matches at all.
                if (ItemList.Count == 0) label1.Text = string.Empty;
                IsBusy = false;
            }
            else
            {
                res.ForEach(ItemList.Add);
                // Loaded count over total, for example "2000/2500".
                label1.Text = $"{ItemList.Count}/{Count}";
                IsBusy = false;
            }

            #endregion 刷新数据
        }

        #endregion 搜索

    }
}
