/*
 * Shows the ProductsBase rows that match UserCode or UserCodes in the grid, filling the shared
 * ItemList 1000 rows at a time from State.fsql. The Load handler binds the grid to ItemList, then
 * wires header sorting and scroll paging, and both call back into getData. getData keeps the page
 * number, the cached sort order and the total row count between calls, and the IsBusy flag
 * throttles repeated loads.
 */
using DORVOLIO.Extensions;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Winforms.Controls;

using GalaSoft.MvvmLight.Messaging;

using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Linq.Expressions;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class Form分析器 : FormBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        public string UserCode { get; set; }
        public List<string> UserCodes { get; set; }
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Drops this form's MvvmLight message registrations when it closes, so later messages
            // no longer reach it.
            Messenger.Default.Unregister(this);
        }

        private void Form抽奖设置_Load(object sender, EventArgs e)
        {
            this.TransFrom();
            getData();
            //DataGridView数据绑定
            this.dgv.GenDgvEdit(null, null, null, null, 2, isFirstLoad: IsFirstLoad, isItemListNotNull: true,itemList:  ItemList);
            this.dgv.DGV点击排序();
            this.dgv.DGV点击排序Handler((string columnBindingName, string sortMode, DataGridView dgv) =>
            {
                // When every matching row is already loaded, the sort runs in memory; otherwise
                // the list is reloaded from page 1 in the database with the new order.
                if(!(ItemList.Count < Count))
                {
                    ItemList.Sort(columnBindingName, sortMode == "asc");
                }
                else
                {
                    getData(orderby: $"{columnBindingName} {sortMode}");
                }

            });


            this.dgv.Scroll += (object s, ScrollEventArgs c) =>
            {
                if(c.ScrollOrientation == ScrollOrientation.VerticalScroll)
                {
                    // Fires once the scroll position reaches the last screenful, e.g. 1000 rows
                    // with 20 shown gives NewValue >= 980, and appends the next page.
                    if(c.NewValue >= this.dgv.RowCount - this.dgv.DisplayedRowCount(true))
                    {
                        getData(true);
                    }
                }
            };


            
            绑定();
        }
        private void 绑定()
        {
            IsFirstLoad = false;
        }

        #region 数据源
        private BindingList<DORVOLIO.Models.Dto.ProductsBase> ItemList { get; set; } = new BindingList<DORVOLIO.Models.Dto.ProductsBase>();
        #endregion

        private System.ComponentModel.IContainer components = null;

        public Form分析器(SessionState state, DORVOLIO.Services.ReportService reportService, DORVOLIO.Services.ImportExportsService importExportsService, DORVOLIO.Services.Connector connector, DORVOLIO.Services.POSLogService _log) : base(state, reportService, importExportsService, connector: connector, log: _log)
        {
            this.InitializeComponent();
            this.MessageID = Guid.NewGuid();
        }

        private string CacheOrderby { get; set; }
        /// <summary>
        /// more appends the next page, all drops paging, orderby restarts with a new order, and
        /// resetOrderby forgets the cached order.
        /// </summary>
        private void getData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
        {
            if (IsBusy) return;
            IsBusy = true;
            // Clears IsBusy after 3 seconds, so the early returns below, which skip the reset at
            // the end, only block loading for that long.
            System.Threading.Tasks.Task.Run(async () =>
            {
                await System.Threading.Tasks.Task.Delay(3000);
                IsBusy = false;
            });

           
                if (resetOrderby)
            {
                this.CacheOrderby = null;
            }
            // The non-short-circuit | checks all three values; any fresh load, full load or new
            // order restarts at page 1 with an empty list.
            if (!more | all | orderby != null)
            {
                this.Page = 1;
                

                ItemList.Clear();
            }
            else
            {
                // Stops paging once the list holds every matching row.
                if (ItemList.Count >= Count)
                    return;
                this.Page++;
            }

            var list = State.fsql.Select<ProductsBase>()
                 .WhereIf(!string.IsNullOrWhiteSpace(UserCode),a =>a.BarCode==UserCode||a.UserCode==UserCode)
                 .WhereIf(UserCodes !=null ,a => UserCodes.Contains(a.BarCode) || UserCodes.Contains(a.UserCode));
            // A null orderby keeps the last order, so the appended pages follow the same sort.
            this.CacheOrderby = orderby ?? this.CacheOrderby;

            if (this.CacheOrderby != null)
            {
                list = list.OrderBy(CacheOrderby);
            }
            else
            {
                list = list.OrderBy(a => a.BarCode.Length).OrderBy(a => a.BarCode);
            }

            if (!all)
            {
                list = list.Page(this.Page, 1000);
            }

            // Stores the total count of matching rows in Count, which the paging and sort checks
            // compare with ItemList.Count.
            var newlist = list.Count(out this.Count).ToList();
            
            if ( newlist.Count == 0)
            {
                return;
            }
            newlist.ForEach(item => this.ItemList.Add(item));
            IsBusy = false;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }


    }
}
