/*
 * Template form that lists ProductBatch rows with their product in an editable grid, filters them
 * by the search box and saves each edited row to the database through State.fsql. Loading sets up
 * the grid once with the still-empty list, clears IsFirstLoad and then queries. Searching, refresh
 * and the 全部 button all re-run the same query and rebind the grid.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using static DORVOLIO.Services.ServiceCollectionExtension;
using GalaSoft.MvvmLight.Messaging;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// Form模板
    /// </summary>
    public partial class FormBaseDemo : FormBase, ITransientDependency
    {
        public FormBaseDemo(SessionState state, ReportService reportService) : base(state, reportService)
        {
            // The base constructor has already run FormBase's InitializeComponent and subscribed
            // FormBase_Load. This call builds the grid and toolbar and adds FormBaseDemo_Load
            // after it.
            InitializeComponent();
            this.MessageID = Guid.NewGuid();
        }

        #region 退出事件

        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Removes every Messenger registration held for this form.
            Messenger.Default.Unregister(this);
        }

        #endregion

        List<ProductBatch> _list = new List<ProductBatch>();

        private DateTime? _timeStamp;

        #region 窗体加载事件

        private void FormBaseDemo_Load(object sender, EventArgs e)
        {
            this.Reset();
            IsFirstLoad = false;
            this.getData();

        }

        private void Reset()
        {
            dgv.GenDgvEdit<ProductBatch>(frozen: 2, isFirstLoad: IsFirstLoad, datasource: _list);
        }

        #endregion

        #region 功能函数

        private void getData()
        {
            // With text in the search box, a row matches when its batch code, user code, bar code
            // or product name contains that text. Blank or whitespace text returns every row.
            _list = State.fsql.Select<ProductBatch>().Include(a => a.ProductsNamePrices)
                .WhereIf(!string.IsNullOrWhiteSpace(textBox查找.Text), a =>
                    a.BatchCode.Contains(textBox查找.Text) ||
                    a.ProductsNamePrices.UserCode.Contains(textBox查找.Text) ||
                    a.ProductsNamePrices.BarCode.Contains(textBox查找.Text) ||
                    a.ProductsNamePrices.ProductName.Contains(textBox查找.Text)).ToList();
            dgv.DataSource = _list;
        }

        #endregion

        #region 控件事件

        private void btn删除_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null) return;

            var cust = dgv.CurrentRow.DataBoundItem as ProductBatch;

            // Deletes by ProductID, so every batch row that shares the current row's product is
            // removed, not only the selected one.
            State.fsql.Delete<ProductBatch>().Where(a => a.ProductID == cust.ProductID).ExecuteAffrows();
            getData();
        }

        private bool _isBusy = false;

        private void textBox查找_TextChanged(object sender, EventArgs e)
        {
            this._timeStamp = this._timeStamp ?? DateTime.Now;
            if (_isBusy)
                return;
            _isBusy = true;
            getData();
            _isBusy = false;
        }

        private void SaveData(object sender, DataGridViewCellEventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            var row = dgv.CurrentRow.DataBoundItem as ProductBatch;

            // Runs on CellEndEdit. The whole bound object is written back with a fresh ModifyDate,
            // not just the edited cell.
            row.ModifyDate = DateTime.Now;
            State.fsql.Update<ProductBatch>().SetSource(row).ExecuteAffrows();
        }

        #endregion

        private void btn全部_Click(object sender, EventArgs e)
        {
            // The search text is left as it is, so the rebuilt grid is refilled with the same
            // filter.
            this.Reset();
            getData();
        }

        private void btn刷新_Click(object sender, EventArgs e)
        {
            getData();
        }
    }
}
