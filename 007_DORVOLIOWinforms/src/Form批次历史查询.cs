/*
 * Shows two paged lists that are filled by queries. Products come from a filtered ProductsLite
 * select into ItemList, which is bound to the top grid. Batch movements come from
 * ReportService.Gen批次历史查询 into HisItemList, which is bound to the bottom grid. Each list has its
 * own loader, busy flag, page and total counter, and cached order-by text. A load either restarts
 * at page 1 or appends the next page when the grid is scrolled to its end. Clicking a product sets
 * SelectProductID, which filters every later history query. The repair and check links replace the
 * history list directly, double-clicking a row sends it through the messenger, and export loads
 * all rows and writes them to an xlsx file.
 */
using DORVOLIO.Extensions;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using FccInterfaceLib;
using FreeSql;
using GalaSoft.MvvmLight.Messaging;
using MiniExcelLibs;
using MiniExcelLibs.OpenXml;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Linq.Expressions;
using System.Net.Http;
using System.Runtime.InteropServices;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// Batch history window. The top grid pages through products, and the bottom grid pages through
    /// batch movements for the selected product or the search text.
    /// </summary>
    public class Form批次历史查询 : FormBase, ServiceCollectionExtension.ITransientDependency
    {
        #region Constructors
        /// <summary>
        /// Parameterless constructor, used by the Windows Forms designer.
        /// </summary>
        public Form批次历史查询()
        {
            // Builds the controls only; no session, report service or settings object is passed to
            // the base class here.
            InitializeComponent();
        }

        /// <summary>
        /// Passes null as the third base argument; the loaders and the export later read State,
        /// ReportService and 公共 through the base class.
        /// </summary>
        public Form批次历史查询(SessionState state, ReportService reportService, Guid? id = null, GlobalValue 公共 = null) 
            : base(state, reportService, null, id, 公共)
        {
            InitializeComponent();
        }
        #endregion

        #region Fields
        /// <summary>
        /// Rows of the product grid. getData clears it for a fresh search and appends to it for
        /// each further page; its Count compared with the total Count decides whether more pages
        /// remain and whether a header click sorts in memory.
        /// </summary>
        private BindingList<ProductsNameOnly2> ItemList { get; set; } = new BindingList<ProductsNameOnly2>();

        /// <summary>
        /// Rows of the history grid. Besides the paged loader, the repair and check links refill it
        /// directly, and the export writes whatever it holds.
        /// </summary>
        private BindingList<ProductBatchList> HisItemList { get; set; } = new BindingList<ProductBatchList>();
        #endregion

        #region Form Events
        /// <summary>
        /// Each list is bound before its columns are configured, because the named columns appear
        /// only once a data source is set. A name that matches no bound property makes its line
        /// throw.
        /// </summary>
        private void Form批次历史查询_Load(object sender, EventArgs e)
        {
            // All four grids get the same full-row setup here; the history grid is switched to
            // cell selection further down.
            dgvCategories.DataGridView2(true, DataGridViewSelectionMode.FullRowSelect);
            dgvSuppliers.DataGridView2(true, DataGridViewSelectionMode.FullRowSelect);
            dgvProducts.DataGridView2(true, DataGridViewSelectionMode.FullRowSelect);
            dgvHis.DataGridView2(true, DataGridViewSelectionMode.FullRowSelect);
            this.TransFrom();
            dgvProducts.DataSource = ItemList;
            dgvProducts.Columns["ProductID"].Visible = false;
            dgvProducts.Columns["UnitPrice"].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
            dgvProducts.Columns["UnitPrice"].DefaultCellStyle.Format = "N2";
            foreach (DataGridViewColumn item in dgvProducts.Columns)
            {
                // Programmatic mode stops the grid from sorting by itself, so the click handler
                // below decides between re-querying and sorting in memory.
                item.SortMode = DataGridViewColumnSortMode.Programmatic;
            }
            dgvProducts.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            // The handler receives the clicked column's binding name and a sort word. The word is
            // joined into order-by text such as "UnitPrice asc", and only "asc" counts as
            // ascending for the in-memory sort.
            dgvProducts.DGV点击排序Handler(
                (columnBindingName, sortMode, dgv) => //string columnBindingName, string sortMode
                {
                    // When only some pages are loaded, the server has to sort and the list
                    // restarts at page 1. When every row is loaded, sorting in memory gives the
                    // same order without a query.
                    if (ItemList.Count < Count)
                    {
                        // Passing orderby also caches it, so pages loaded later by scrolling keep
                        // this order.
                        getData(orderby: $"{columnBindingName} {sortMode}");
                    }
                    else
                    {
                        ItemList.Sort(columnBindingName, sortMode == "asc");
                    }
                }
            );

            // The history columns hidden below are lookup and ID fields of ProductBatchList that
            // the grid does not show.
            dgvHis.DataSource = HisItemList;
            dgvHis.Columns["Quantity"].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
            dgvHis.Columns["Quantity"].DefaultCellStyle.Format = "N0";
            dgvHis.Columns["EmployeeID"].Visible = false;
            dgvHis.Columns["ConfigNameOnlys"].Visible = false;
            dgvHis.Columns["ProductsNamePrices"].Visible = false;
            dgvHis.Columns["CustomersNameOnlys"].Visible = false;
            dgvHis.Columns["SuppliersNameOnlys"].Visible = false;
            dgvHis.Columns["CustomersName"].Visible = false;
            dgvHis.Columns["SuppliersName"].Visible = false;
            dgvHis.Columns["CustomerID"].Visible = false;
            dgvHis.Columns["SupplierID"].Visible = false;
            // Overrides the full-row mode that DataGridView2 set above.
            dgvHis.SelectionMode = DataGridViewSelectionMode.CellSelect;
            foreach (DataGridViewColumn item in dgvHis.Columns)
            {
                item.SortMode = DataGridViewColumnSortMode.Programmatic;
            }
            dgvHis.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            dgvHis.DGV点击排序Handler(
                (columnBindingName, sortMode, dgv) => //string columnBindingName, string sortMode
                {
                    // When only some pages are loaded, the server has to sort and the list
                    // restarts at page 1. When every row is loaded, sorting in memory gives the
                    // same order without a query.
                    if (HisItemList.Count < CountII)
                    {
                        getHistoryData(orderby: $"{columnBindingName} {sortMode}");
                    }
                    else
                    {
                        HisItemList.Sort(columnBindingName, sortMode == "asc");
                    }
                }
            );

            // The first history load has no product selected.
            getHistoryData();
        }
        #endregion

        /// <summary>
        /// Toggles the category and supplier panel. Each grid in it is filled only on the first
        /// toggle; later toggles reuse the bound lists.
        /// </summary>
        private void btn类别供应商_Click(object sender, EventArgs e)
        {
            SplitContainerProduct.Panel1Collapsed = !SplitContainerProduct.Panel1Collapsed;

            //动态填充类别列表
            if (dgvCategories.DataSource == null)
            {
                // Columns 1 and 2 are hidden, and column 2 is the ID that getData reads from the
                // current category row.
                dgvCategories.DataSource = ReportService.类别列表(true, false, FillByCN, "全部");
                dgvCategories.Columns[1].Visible = false;
                dgvCategories.Columns[2].Visible = false;
            }

            //动态填充供应商列表
            if (dgvSuppliers.DataSource == null)
            {
                dgvSuppliers.DataSource = this.ReportService.供应商列表(true, false, FillByCN, "全部");
                // Column 0 is the supplier ID that getData reads, so it stays hidden along with
                // column 2.
                dgvSuppliers.Columns[0].Visible = false;
                dgvSuppliers.Columns[2].Visible = false;
            }

            // Clearing the selection on collapse leaves no row highlighted the next time the panel
            // opens. The queries already ignore these grids while it is collapsed.
            if (SplitContainerProduct.Panel1Collapsed)
            {
                dgvCategories.ClearSelection();
                dgvSuppliers.ClearSelection();
            }
        }

        /// <summary>
        /// Restarts at page 1 and drops any cached header sort, so the default barcode order
        /// applies again.
        /// </summary>
        private void btn查找_Click(object sender, EventArgs e)
        {
            getData(resetOrderby: true);
        }

        /// <summary>
        /// Order-by text last used for the product query; null selects the default barcode order.
        /// </summary>
        private string CacheOrderby { get; set; }

        /// <summary>
        /// more appends the next page, all loads every matching row without paging and takes
        /// precedence over more, and orderby sets a new sort and caches it. Example: more=true with
        /// all=false appends; all=true resets even when more is true.
        /// </summary>
        private void getData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
        {
            if (IsBusyExt) return;
            IsBusyExt = true;
            // A call made while this flag is set is dropped, not queued. Every return below clears
            // the flag; the timer clears it after 3 seconds should a load fail.
            _ = Task.Run(async () => { await Task.Delay(3000); IsBusyExt = false; }); //3秒内再次调用直接返回

            if (resetOrderby)
            {
                // Because the cache is cleared before orderby is merged, a call that passes both
                // resetOrderby and orderby still uses the new orderby.
                CacheOrderby = null;
            }

            // A fresh search and a load of everything both restart at page 1 with an empty list.
            // Only an append keeps the rows already loaded and moves to the next page.
            if (!more | all)
            {
                Page = 1;
                ItemList.Clear();
            }
            else
            {
                // Count still holds the total from the previous query, so appending stops once
                // every matching row is loaded.
                if (ItemList.Count >= Count) { IsBusyExt = false; return; }
                Page++;
            }

            // These filters apply only while the category and supplier panel is open. The ID sits
            // in column 2 for categories and column 0 for suppliers, and 0 means no filter.
            int categoryID = (!SplitContainerProduct.Panel1Collapsed && dgvCategories.CurrentRow != null) ? (int)dgvCategories.CurrentRow.Cells[2].Value : 0;
            int supplierID = (!SplitContainerProduct.Panel1Collapsed && dgvSuppliers.CurrentRow != null) ? (int)dgvSuppliers.CurrentRow.Cells[0].Value : 0;

            // Each filter is added only when it is set. The search text is matched as a substring
            // of the barcode, the user code or the product name.
            var selectProducts = State.fsql.Select<ProductsLite>()
                .WhereIf(categoryID != 0, a => a.CategoryID == categoryID)
                .WhereIf(supplierID != 0, a => a.SupplierID == supplierID)
                .WhereIf(!string.IsNullOrWhiteSpace(textBox查找.Text),
                    a => a.BarCode.Contains(textBox查找.Text) || a.UserCode.Contains(textBox查找.Text) || a.ProductName.Contains(textBox查找.Text));

            // A sort order, once given, is kept for later pages and searches until a caller passes
            // resetOrderby.
            CacheOrderby = orderby ?? CacheOrderby;
            // The cached text goes to the query as written. Without it, rows sort by barcode
            // length and then by barcode, so "99" comes before "100" even though "100" is smaller
            // as text.
            if (CacheOrderby != null)
            {
                selectProducts = selectProducts.OrderBy(CacheOrderby);
            }
            else
            {
                //默认按 条码长度 条码 排序
                selectProducts = selectProducts.OrderBy(a => a.BarCode.Length).OrderBy(a => a.BarCode);
            }

            if (!all)
            {
                // Pages hold 1000 rows, so page 3 covers rows 2001 to 3000.
                selectProducts = selectProducts.Page(Page, 1000);
            }
            // Count receives the total number of matching rows, not the size of this page. The
            // paging checks and the label compare against it.
            var products = selectProducts.Count(out Count)
                .ToList(a => new ProductsNameOnly2());

            // Count(out Count) fills the total before the page's rows are read and mapped into
            // ProductsNameOnly2. Example: 2350 matches give 1000 rows now and a label of
            // "1000/2350".
            if (products.Count == 0)
            {
                // An empty page keeps the count label while earlier rows are still shown.
                if (ItemList.Count == 0) label1.Text = string.Empty;
                IsBusyExt = false;
                return;
            }

            // Rows are added one at a time to the bound list, and the grid follows each addition.
            products.ForEach(ItemList.Add);
            label1.Text = $"{ItemList.Count}/{Count}";
            IsBusyExt = false;
        }

        /// <summary>
        /// TimeStamp keeps the time of the first edit; later edits leave it unchanged. Each edit
        /// queries again from page 1, but edits made while a load is flagged busy are dropped.
        /// </summary>
        private void textBox1_TextChanged(object sender, EventArgs e)
        {
            TimeStamp = TimeStamp ?? DateTime.Now;
            getData();
        }

        /// <summary>
        /// A click on a supplier row reloads page 1 with the new filter.
        /// </summary>
        private void dgvdgvSuppliers_cell_click(object sender, DataGridViewCellEventArgs e)
        {
            getData();
        }

        /// <summary>
        /// A click on a category row reloads page 1 with the new filter.
        /// </summary>
        private void dgvCategories_cell_click(object sender, DataGridViewCellEventArgs e)
        {
            getData();
        }

        /// <summary>
        /// Example: with 1000 rows loaded and 25 fully displayed, a scroll position of 975 or more
        /// asks for page 2.
        /// </summary>
        private void dgv_scroll(object sender, ScrollEventArgs e)
        {
            if (e.ScrollOrientation == ScrollOrientation.VerticalScroll)
            {
                // Reaching the last displayed rows loads the next page.
                if (e.NewValue >= dgvProducts.RowCount - dgvProducts.DisplayedRowCount(true))
                {
                    getData(true);
                }
            }
        }

        /// <summary>
        /// Loads every matching row in one query and keeps the cached sort.
        /// </summary>
        private void btn全部_Click(object sender, EventArgs e)
        {
            getData(false, true);
        }

        /// <summary>
        /// Toggles the product panel; the first open also loads the products.
        /// </summary>
        private void btn商品_Click(object sender, EventArgs e)
        {
            splitContainerMain.Panel1Collapsed = !splitContainerMain.Panel1Collapsed;
            // Products are loaded only the first time the panel opens with an empty list.
            if (ItemList.Count == 0) getData();
        }

        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Unregistering keeps the messenger from holding on to this closed form.
            Messenger.Default.Unregister(this);
        }

        /// <summary>
        /// The product that filters the history; null means no product filter. Its value is shown
        /// in label2.
        /// </summary>
        private int? SelectProductID { get; set; }
        /// <summary>
        /// A row that is not a ProductsNameOnly2 leaves row null, and the resulting exception is
        /// shown in the message box instead of being thrown.
        /// </summary>
        private void dgvProducts_cell_click(object sender, DataGridViewCellEventArgs e)
        {
            if (dgvProducts.CurrentRow == null) return;
            try
            {
                var row = dgvProducts.CurrentRow.DataBoundItem as ProductsNameOnly2;
                // The selected product stays until cleared, and it filters every later history
                // search.
                SelectProductID = row.ProductID;
                getHistoryData();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Error");
            }
        }

        /// <summary>
        /// Works like the product search box, but reloads the history list from page 1.
        /// </summary>
        private void textBox查找历史_TextChanged(object sender, EventArgs e)
        {
            TimeStamp = TimeStamp ?? DateTime.Now;
            getHistoryData();
        }

        /// <summary>
        /// Uses the same end-of-grid test as the product grid to append the next history page.
        /// </summary>
        private void dgvHis_scroll(object sender, ScrollEventArgs e)
        {
            if (e.ScrollOrientation == ScrollOrientation.VerticalScroll)
            {
                if (e.NewValue >= dgvHis.RowCount - dgvHis.DisplayedRowCount(true))
                {
                    getHistoryData(true);
                }
            }
        }

        /// <summary>
        /// Order-by text last used for the history query; null selects the default ID-first order.
        /// </summary>
        private string CacheHistoryOrderby { get; set; }
        /// <summary>
        /// Mirrors getData, but uses IsBusy, PageII, CountII, label3 and CacheHistoryOrderby. The
        /// two radio buttons are passed as flags, so with 全部 checked both flags are false.
        /// </summary>
        private void getHistoryData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
        {
            if (IsBusy) return;
            IsBusy = true;
            // A call made while this flag is set is dropped, not queued. Every return below clears
            // the flag; the timer clears it after 3 seconds should a load fail.
            _ = Task.Run(async () => { await Task.Delay(3000); IsBusy = false; }); //3秒内再次调用直接返回

            label2.Text = !SelectProductID.HasValue ? "" : $"选定商品ID {SelectProductID}";

            if (resetOrderby)
            {
                CacheHistoryOrderby = null;
            }

            if (!more | all)
            {
                PageII = 1;
                HisItemList.Clear();
            }
            else
            {
                // CountII still holds the total from the previous query, so appending stops once
                // every matching row is loaded.
                if (HisItemList.Count >= CountII) { IsBusy = false; return; }
                PageII++;
            }

            // With no product selected, the ID passed is 0.
            var select = ReportService.Gen批次历史查询(textBox查找历史.Text, SelectProductID.GetValueOrDefault(), radio仅销售.Checked, radio仅进货.Checked);

            CacheHistoryOrderby = orderby ?? CacheHistoryOrderby;
            // The cached text goes to the query as written. Without it, rows sort by descending ID
            // first, with batch-code length and then batch code as later keys.
            if (CacheHistoryOrderby != null)
            {
                select = select.OrderBy(CacheHistoryOrderby);
            }
            else
            {
                //默认按 ID倒序 批次长度 批次 排序
                select = select.OrderByDescending(a => a.ID).OrderBy(a => a.BatchCode.Length).OrderBy(a => a.BatchCode);
            }

            if (!all)
            {
                select = select.Page(PageII, 1000);
            }
            // CountII receives the total number of matching rows, not the size of this page, as in
            // the product loader.
            var list = select.Count(out CountII).ToList();

            if (list.Count == 0)
            {
                if (HisItemList.Count == 0) label3.Text = string.Empty;
                IsBusy = false;
                return;
            }

            list.ForEach(HisItemList.Add);
            label3.Text = $"{HisItemList.Count}/{CountII}";
            IsBusy = false;
        }

        /// <summary>
        /// Removes the product filter and reloads the history from page 1.
        /// </summary>
        private void btn清除ID_Click(object sender, EventArgs e)
        {
            SelectProductID = null;
            getHistoryData();
        }

        /// <summary>
        /// The row is sent only when it is a ProductBatchList. A missing current row throws, and
        /// that exception is shown in the message box.
        /// </summary>
        private void dgvHis_cell_dbclick(object sender, DataGridViewCellEventArgs e)
        {
            try
            {
                //获取选定记录
                var r = dgvHis.CurrentRow.DataBoundItem as ProductBatchList;

                //发送选定记录
                if (r == null) return;
                // Receivers must register with this same token to get the record.
                Messenger.Default.Send<ProductBatchList>(r, "Messenger商品批次历史回调");
            }
            catch (Exception ex) { MessageBox.Show(ex.Message, "Error"); }
        }

        /// <summary>
        /// Reloads page 1 and drops any cached header sort.
        /// </summary>
        private void btn刷新_Click(object sender, EventArgs e)
        {
            getHistoryData(resetOrderby: true);
        }

        /// <summary>
        /// If a history load is still flagged busy, the load-all call returns at once, and the file
        /// holds only the rows already in the list.
        /// </summary>
        private void btn导出_Click(object sender, EventArgs e)
        {
            // Every matching row is loaded first, so the file holds all rows and not just the
            // pages already scrolled into view.
            getHistoryData(all: true);
            // The search text becomes part of the file name.
            var f = GenExportFilename($"批次历史_{textBox查找历史.Text}.xlsx");
            // ExcelType.UNKNOWN lets MiniExcel choose the format from the .xlsx extension. The two
            // app settings turn off table styling and the filter buttons, and overwriteFile
            // replaces an existing file of the same name.
            MiniExcel.SaveAs(f, HisItemList, sheetName: "Sheet1", excelType: ExcelType.UNKNOWN,
                configuration: new OpenXmlConfiguration
                {
                    TableStyles = 公共.appSetting.ExcelTableStylesNone ? TableStyles.None : TableStyles.Default,
                    AutoFilter = !公共.appSetting.ExcelNoAutoFilter
                },
                overwriteFile: true
            );

            MessageBox.Show("导出完成 " + f);
            f.Locatefile();
        }

        /// <summary>
        /// All three radios share this handler. Switching fires it once for the radio turned off
        /// and once for the one turned on, and each call reloads from page 1.
        /// </summary>
        private void radio全部_CheckedChanged(object sender, EventArgs e)
        {
            getHistoryData();
        }

        private void link修复_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The form is created TopMost. Turning that off keeps the message boxes and the dialog
            // opened below from being hidden behind it.
            TopMost = false;
            // The text must split into exactly two parts, barcode then batch. Spaces, ASCII commas
            // and full-width commas all count as separators.
            var cb = (textBox查找历史.Text ?? "").Split(new[] { ' ', ',', '，' }, StringSplitOptions.RemoveEmptyEntries);
            // Example: "X1,B2" and "X1 B2" each split into two parts, but "X1" alone or "X1 B2 C3"
            // shows the format message.
            if (cb.Length != 2)
            {
                MessageBox.Show("请输入 [条码 批次] 或者 [条码,批次] 格式");
                return;
            }

            // The barcode and batch are passed as a two-element array, and the service returns the
            // rows and a message to show.
            var (list, msg) = ReportService.Gen批次修复(cb);

            // The list is replaced directly by the repair result and does not go through the paged
            // query.
            PageII = 1;
            HisItemList.Clear();
            list.ForEach(HisItemList.Add);
            MessageBox.Show(msg);
            // Any message other than the no-anomaly text opens the batch management window,
            // searching the same text.
            if (msg != "无异常")
            {
                // The using block disposes the batch management window after its dialog closes.
                using (var t = new Form商品批次管理(State, ReportService))
                {
                    t.textBox查找.Text = textBox查找历史.Text;
                    t.ShowDialog();
                }
            }
        }

        private void link检查异常_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The form is created TopMost. Turning that off keeps the message boxes from being
            // hidden behind it.
            TopMost = false;

            // The service returns the rows that need repair together with a summary message.
            var (list, msg) = ReportService.Gen批次待修复();

            // The list is replaced directly by the rows that need repair and does not go through
            // the paged query.
            PageII = 1;
            HisItemList.Clear();
            list.ForEach(HisItemList.Add);
            MessageBox.Show(msg);
        }

        private void link查批次_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            try
            {
                //获取选定记录
                var r = dgvHis.CurrentRow.DataBoundItem as ProductBatchList;
                // A history row that is not a ProductBatchList opens nothing.
                if (r == null) return;

                // Opens another modal instance of this form with the same session, service and
                // settings.
                using (var t = new Form批次历史查询(State, ReportService, null, 公共))
                {
                    // Setting the text runs the new form's TextChanged handler, which starts the
                    // search for this barcode and batch.
                    t.textBox查找历史.Text = r.BarCode + " " + r.BatchCode;
                    // The text uses the barcode-space-batch format that the repair link splits, so
                    // the repair link in the new window can act on it directly.
                    t.ShowDialog();
                }
            }
            catch (Exception ex) { MessageBox.Show(ex.Message, "Error"); }
        }

        #region Windows Form Designer generated code
        /// <summary>
        /// Holds designer components that Dispose releases along with the form.
        /// </summary>
        private IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the layout. Both split panels start collapsed, so only the history grid shows at
        /// first. The three radios share one CheckedChanged handler, and the form starts TopMost.
        /// </summary>
        private void InitializeComponent()
        {
            this.SplitContainerProduct = new System.Windows.Forms.SplitContainer();
            this.dgvSuppliers = new System.Windows.Forms.DataGridView();
            this.dgvCategories = new System.Windows.Forms.DataGridView();
            this.splitContainerMain = new System.Windows.Forms.SplitContainer();
            this.dgvProducts = new System.Windows.Forms.DataGridView();
            this.flpProductToolbar = new System.Windows.Forms.FlowLayoutPanel();
            this.btn类别供应商 = new RoundButton();
            this.textBox查找 = new System.Windows.Forms.TextBox();
            this.btn查找 = new RoundButton();
            this.btn全部 = new RoundButton();
            this.label1 = new System.Windows.Forms.Label();
            this.dgvHis = new System.Windows.Forms.DataGridView();
            this.flpHisToolbar = new System.Windows.Forms.FlowLayoutPanel();
            this.btn商品 = new RoundButton();
            this.textBox查找历史 = new System.Windows.Forms.TextBox();
            this.label2 = new System.Windows.Forms.Label();
            this.btn清除ID = new RoundButton();
            this.label3 = new System.Windows.Forms.Label();
            this.btn刷新 = new RoundButton();
            this.btn导出 = new RoundButton();
            this.radio仅销售 = new System.Windows.Forms.RadioButton();
            this.radio仅进货 = new System.Windows.Forms.RadioButton();
            this.radio全部 = new System.Windows.Forms.RadioButton();
            this.link修复 = new System.Windows.Forms.LinkLabel();
            this.link检查异常 = new System.Windows.Forms.LinkLabel();
            this.link查批次 = new System.Windows.Forms.LinkLabel();
            ((System.ComponentModel.ISupportInitialize)(this.SplitContainerProduct)).BeginInit();
            this.SplitContainerProduct.Panel1.SuspendLayout();
            this.SplitContainerProduct.Panel2.SuspendLayout();
            this.SplitContainerProduct.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvSuppliers)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvCategories)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainerMain)).BeginInit();
            this.splitContainerMain.Panel1.SuspendLayout();
            this.splitContainerMain.Panel2.SuspendLayout();
            this.splitContainerMain.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).BeginInit();
            this.flpProductToolbar.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvHis)).BeginInit();
            this.flpHisToolbar.SuspendLayout();
            this.SuspendLayout();
            // 
            // SplitContainerProduct
            // 
            this.SplitContainerProduct.Dock = System.Windows.Forms.DockStyle.Fill;
            this.SplitContainerProduct.Location = new System.Drawing.Point(0, 0);
            this.SplitContainerProduct.Name = "SplitContainerProduct";
            // 
            // SplitContainerProduct.Panel1
            // 
            this.SplitContainerProduct.Panel1.Controls.Add(this.dgvSuppliers);
            this.SplitContainerProduct.Panel1.Controls.Add(this.dgvCategories);
            this.SplitContainerProduct.Panel1Collapsed = true;
            // 
            // SplitContainerProduct.Panel2
            // 
            this.SplitContainerProduct.Panel2.Controls.Add(this.splitContainerMain);
            this.SplitContainerProduct.Panel2.Padding = new System.Windows.Forms.Padding(3);
            this.SplitContainerProduct.Size = new System.Drawing.Size(1139, 593);
            this.SplitContainerProduct.SplitterDistance = 243;
            this.SplitContainerProduct.SplitterWidth = 10;
            this.SplitContainerProduct.TabIndex = 5;
            // 
            // dgvSuppliers
            // 
            this.dgvSuppliers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvSuppliers.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.dgvSuppliers.Location = new System.Drawing.Point(0, -57);
            this.dgvSuppliers.Name = "dgvSuppliers";
            this.dgvSuppliers.RowTemplate.Height = 23;
            this.dgvSuppliers.Size = new System.Drawing.Size(243, 157);
            this.dgvSuppliers.TabIndex = 3;
            this.dgvSuppliers.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvdgvSuppliers_cell_click);
            // 
            // dgvCategories
            // 
            this.dgvCategories.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvCategories.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvCategories.Location = new System.Drawing.Point(0, 0);
            this.dgvCategories.Name = "dgvCategories";
            this.dgvCategories.RowTemplate.Height = 23;
            this.dgvCategories.Size = new System.Drawing.Size(243, 100);
            this.dgvCategories.TabIndex = 2;
            this.dgvCategories.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvCategories_cell_click);
            // 
            // splitContainerMain
            // 
            this.splitContainerMain.Dock = System.Windows.Forms.DockStyle.Fill;
            this.splitContainerMain.Location = new System.Drawing.Point(3, 3);
            this.splitContainerMain.Name = "splitContainerMain";
            this.splitContainerMain.Orientation = System.Windows.Forms.Orientation.Horizontal;
            // 
            // splitContainerMain.Panel1
            // 
            this.splitContainerMain.Panel1.Controls.Add(this.dgvProducts);
            this.splitContainerMain.Panel1.Controls.Add(this.flpProductToolbar);
            this.splitContainerMain.Panel1Collapsed = true;
            // 
            // splitContainerMain.Panel2
            // 
            this.splitContainerMain.Panel2.Controls.Add(this.dgvHis);
            this.splitContainerMain.Size = new System.Drawing.Size(1133, 587);
            this.splitContainerMain.SplitterDistance = 207;
            this.splitContainerMain.SplitterWidth = 15;
            this.splitContainerMain.TabIndex = 3;
            // 
            // dgvProducts
            // 
            this.dgvProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvProducts.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvProducts.Location = new System.Drawing.Point(0, 0);
            this.dgvProducts.Name = "dgvProducts";
            this.dgvProducts.RowTemplate.Height = 23;
            this.dgvProducts.Size = new System.Drawing.Size(150, 157);
            this.dgvProducts.TabIndex = 1;
            this.dgvProducts.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvProducts_cell_click);
            this.dgvProducts.Scroll += new System.Windows.Forms.ScrollEventHandler(this.dgv_scroll);
            // 
            // flpProductToolbar
            // 
            this.flpProductToolbar.Controls.Add(this.btn类别供应商);
            this.flpProductToolbar.Controls.Add(this.textBox查找);
            this.flpProductToolbar.Controls.Add(this.btn查找);
            this.flpProductToolbar.Controls.Add(this.btn全部);
            this.flpProductToolbar.Controls.Add(this.label1);
            this.flpProductToolbar.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.flpProductToolbar.Location = new System.Drawing.Point(0, 157);
            this.flpProductToolbar.Name = "flpProductToolbar";
            this.flpProductToolbar.Size = new System.Drawing.Size(150, 50);
            this.flpProductToolbar.TabIndex = 2;
            // 
            // btn类别供应商
            // 
            this.btn类别供应商.Location = new System.Drawing.Point(3, 3);
            this.btn类别供应商.Name = "btn类别供应商";
            this.btn类别供应商.Size = new System.Drawing.Size(92, 41);
            this.btn类别供应商.TabIndex = 6;
            this.btn类别供应商.Text = "供应商类别";
            this.btn类别供应商.UseVisualStyleBackColor = true;
            this.btn类别供应商.Click += new System.EventHandler(this.btn类别供应商_Click);
            // 
            // textBox查找
            // 
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找.Location = new System.Drawing.Point(10, 57);
            this.textBox查找.Margin = new System.Windows.Forms.Padding(10);
            this.textBox查找.Name = "textBox查找";
            this.textBox查找.Size = new System.Drawing.Size(261, 26);
            this.textBox查找.TabIndex = 0;
            this.textBox查找.TextChanged += new System.EventHandler(this.textBox1_TextChanged);
            // 
            // btn查找
            // 
            this.btn查找.Location = new System.Drawing.Point(3, 96);
            this.btn查找.Name = "btn查找";
            this.btn查找.Size = new System.Drawing.Size(61, 41);
            this.btn查找.TabIndex = 2;
            this.btn查找.Text = "查找";
            this.btn查找.UseVisualStyleBackColor = true;
            this.btn查找.Click += new System.EventHandler(this.btn查找_Click);
            // 
            // btn全部
            // 
            this.btn全部.Location = new System.Drawing.Point(70, 96);
            this.btn全部.Name = "btn全部";
            this.btn全部.Size = new System.Drawing.Size(61, 41);
            this.btn全部.TabIndex = 8;
            this.btn全部.Text = "全部";
            this.btn全部.UseVisualStyleBackColor = true;
            this.btn全部.Click += new System.EventHandler(this.btn全部_Click);
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(10, 160);
            this.label1.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(0, 12);
            this.label1.TabIndex = 7;
            this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // dgvHis
            // 
            this.dgvHis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvHis.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvHis.Location = new System.Drawing.Point(0, 0);
            this.dgvHis.Name = "dgvHis";
            this.dgvHis.RowTemplate.Height = 23;
            this.dgvHis.Size = new System.Drawing.Size(1133, 587);
            this.dgvHis.TabIndex = 3;
            this.dgvHis.CellDoubleClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvHis_cell_dbclick);
            this.dgvHis.Scroll += new System.Windows.Forms.ScrollEventHandler(this.dgvHis_scroll);
            // 
            // flpHisToolbar
            // 
            this.flpHisToolbar.Controls.Add(this.btn商品);
            this.flpHisToolbar.Controls.Add(this.textBox查找历史);
            this.flpHisToolbar.Controls.Add(this.label2);
            this.flpHisToolbar.Controls.Add(this.btn清除ID);
            this.flpHisToolbar.Controls.Add(this.label3);
            this.flpHisToolbar.Controls.Add(this.btn刷新);
            this.flpHisToolbar.Controls.Add(this.btn导出);
            this.flpHisToolbar.Controls.Add(this.radio仅销售);
            this.flpHisToolbar.Controls.Add(this.radio仅进货);
            this.flpHisToolbar.Controls.Add(this.radio全部);
            this.flpHisToolbar.Controls.Add(this.link修复);
            this.flpHisToolbar.Controls.Add(this.link检查异常);
            this.flpHisToolbar.Controls.Add(this.link查批次);
            this.flpHisToolbar.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.flpHisToolbar.Location = new System.Drawing.Point(0, 593);
            this.flpHisToolbar.Name = "flpHisToolbar";
            this.flpHisToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpHisToolbar.Size = new System.Drawing.Size(1139, 63);
            this.flpHisToolbar.TabIndex = 0;
            // 
            // btn商品
            // 
            this.btn商品.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn商品.Location = new System.Drawing.Point(3, 13);
            this.btn商品.Name = "btn商品";
            this.btn商品.Size = new System.Drawing.Size(53, 41);
            this.btn商品.TabIndex = 11;
            this.btn商品.Text = "商品";
            this.btn商品.UseVisualStyleBackColor = true;
            this.btn商品.Click += new System.EventHandler(this.btn商品_Click);
            // 
            // textBox查找历史
            // 
            this.textBox查找历史.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.textBox查找历史.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找历史.Location = new System.Drawing.Point(69, 20);
            this.textBox查找历史.Margin = new System.Windows.Forms.Padding(10);
            this.textBox查找历史.Name = "textBox查找历史";
            this.textBox查找历史.Size = new System.Drawing.Size(261, 26);
            this.textBox查找历史.TabIndex = 0;
            this.textBox查找历史.TextChanged += new System.EventHandler(this.textBox查找历史_TextChanged);
            // 
            // label2
            // 
            this.label2.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(350, 32);
            this.label2.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(0, 12);
            this.label2.TabIndex = 9;
            // 
            // btn清除ID
            // 
            this.btn清除ID.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn清除ID.Location = new System.Drawing.Point(363, 13);
            this.btn清除ID.Name = "btn清除ID";
            this.btn清除ID.Size = new System.Drawing.Size(104, 41);
            this.btn清除ID.TabIndex = 2;
            this.btn清除ID.Text = "清除已选商品ID";
            this.btn清除ID.UseVisualStyleBackColor = true;
            this.btn清除ID.Click += new System.EventHandler(this.btn清除ID_Click);
            // 
            // label3
            // 
            this.label3.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(480, 32);
            this.label3.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(0, 12);
            this.label3.TabIndex = 10;
            this.label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // btn刷新
            // 
            this.btn刷新.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn刷新.Location = new System.Drawing.Point(493, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(67, 41);
            this.btn刷新.TabIndex = 12;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new System.EventHandler(this.btn刷新_Click);
            // 
            // btn导出
            // 
            this.btn导出.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn导出.Location = new System.Drawing.Point(566, 13);
            this.btn导出.Name = "btn导出";
            this.btn导出.Size = new System.Drawing.Size(67, 41);
            this.btn导出.TabIndex = 13;
            this.btn导出.Text = "导出";
            this.btn导出.UseVisualStyleBackColor = true;
            this.btn导出.Click += new System.EventHandler(this.btn导出_Click);
            // 
            // radio仅销售
            // 
            this.radio仅销售.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.radio仅销售.AutoSize = true;
            this.radio仅销售.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.radio仅销售.Location = new System.Drawing.Point(639, 23);
            this.radio仅销售.Name = "radio仅销售";
            this.radio仅销售.Padding = new System.Windows.Forms.Padding(20, 0, 0, 0);
            this.radio仅销售.Size = new System.Drawing.Size(93, 20);
            this.radio仅销售.TabIndex = 16;
            this.radio仅销售.Text = "仅销售";
            this.radio仅销售.UseVisualStyleBackColor = true;
            this.radio仅销售.CheckedChanged += new System.EventHandler(this.radio全部_CheckedChanged);
            // 
            // radio仅进货
            // 
            this.radio仅进货.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.radio仅进货.AutoSize = true;
            this.radio仅进货.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.radio仅进货.Location = new System.Drawing.Point(738, 23);
            this.radio仅进货.Name = "radio仅进货";
            this.radio仅进货.Size = new System.Drawing.Size(73, 20);
            this.radio仅进货.TabIndex = 17;
            this.radio仅进货.Text = "仅进货";
            this.radio仅进货.UseVisualStyleBackColor = true;
            this.radio仅进货.CheckedChanged += new System.EventHandler(this.radio全部_CheckedChanged);
            // 
            // radio全部
            // 
            this.radio全部.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.radio全部.AutoSize = true;
            this.radio全部.Checked = true;
            this.radio全部.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.radio全部.Location = new System.Drawing.Point(817, 23);
            this.radio全部.Name = "radio全部";
            this.radio全部.Size = new System.Drawing.Size(57, 20);
            this.radio全部.TabIndex = 18;
            this.radio全部.TabStop = true;
            this.radio全部.Text = "全部";
            this.radio全部.UseVisualStyleBackColor = true;
            this.radio全部.CheckedChanged += new System.EventHandler(this.radio全部_CheckedChanged);
            // 
            // link修复
            // 
            this.link修复.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.link修复.AutoSize = true;
            this.link修复.Location = new System.Drawing.Point(907, 27);
            this.link修复.Margin = new System.Windows.Forms.Padding(30, 0, 3, 0);
            this.link修复.Name = "link修复";
            this.link修复.Size = new System.Drawing.Size(29, 12);
            this.link修复.TabIndex = 19;
            this.link修复.TabStop = true;
            this.link修复.Text = "修复";
            this.link修复.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.link修复_LinkClicked);
            // 
            // link检查异常
            // 
            this.link检查异常.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.link检查异常.AutoSize = true;
            this.link检查异常.Location = new System.Drawing.Point(944, 27);
            this.link检查异常.Margin = new System.Windows.Forms.Padding(5, 0, 3, 0);
            this.link检查异常.Name = "link检查异常";
            this.link检查异常.Size = new System.Drawing.Size(53, 12);
            this.link检查异常.TabIndex = 19;
            this.link检查异常.TabStop = true;
            this.link检查异常.Text = "检查异常";
            this.link检查异常.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.link检查异常_LinkClicked);
            // 
            // link查批次
            // 
            this.link查批次.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.link查批次.AutoSize = true;
            this.link查批次.Location = new System.Drawing.Point(1005, 27);
            this.link查批次.Margin = new System.Windows.Forms.Padding(5, 0, 3, 0);
            this.link查批次.Name = "link查批次";
            this.link查批次.Size = new System.Drawing.Size(41, 12);
            this.link查批次.TabIndex = 19;
            this.link查批次.TabStop = true;
            this.link查批次.Text = "查批次";
            this.link查批次.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.link查批次_LinkClicked);
            // 
            // Form批次历史查询
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1139, 656);
            this.Controls.Add(this.SplitContainerProduct);
            this.Controls.Add(this.flpHisToolbar);
            this.Name = "Form批次历史查询";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "批次历史查询";
            this.TopMost = true;
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form批次历史查询_Load);
            this.SplitContainerProduct.Panel1.ResumeLayout(false);
            this.SplitContainerProduct.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.SplitContainerProduct)).EndInit();
            this.SplitContainerProduct.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvSuppliers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvCategories)).EndInit();
            this.splitContainerMain.Panel1.ResumeLayout(false);
            this.splitContainerMain.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.splitContainerMain)).EndInit();
            this.splitContainerMain.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).EndInit();
            this.flpProductToolbar.ResumeLayout(false);
            this.flpProductToolbar.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvHis)).EndInit();
            this.flpHisToolbar.ResumeLayout(false);
            this.flpHisToolbar.PerformLayout();
            this.ResumeLayout(false);
        }

        /// <summary>
        /// Panel1 holds the category and supplier grids; whether it is collapsed decides whether
        /// getData applies their filters.
        /// </summary>
        internal System.Windows.Forms.SplitContainer SplitContainerProduct;
        internal System.Windows.Forms.DataGridView dgvProducts;
        internal System.Windows.Forms.DataGridView dgvSuppliers;
        internal System.Windows.Forms.DataGridView dgvCategories;
        internal System.Windows.Forms.FlowLayoutPanel flpHisToolbar;
        internal RoundButton btn查找;
        private System.Windows.Forms.TextBox textBox查找;
        internal RoundButton btn类别供应商;
        private System.Windows.Forms.Label label1;
        internal RoundButton btn全部;
        /// <summary>
        /// Panel1 holds the product grid and its toolbar, and Panel2 holds the history grid.
        /// </summary>
        private System.Windows.Forms.SplitContainer splitContainerMain;
        internal System.Windows.Forms.DataGridView dgvHis;
        private System.Windows.Forms.Label label2;
        /// <summary>
        /// History search text; the repair link also parses it as a barcode and a batch.
        /// </summary>
        private System.Windows.Forms.TextBox textBox查找历史;
        internal RoundButton btn清除ID;
        private System.Windows.Forms.Label label3;
        internal RoundButton btn商品;
        private System.Windows.Forms.FlowLayoutPanel flpProductToolbar;
        internal RoundButton btn刷新;
        internal RoundButton btn导出;
        /// <summary>
        /// Checked state is passed to the history query as the sales-only flag.
        /// </summary>
        private System.Windows.Forms.RadioButton radio仅销售;
        /// <summary>
        /// Checked state is passed to the history query as the purchases-only flag.
        /// </summary>
        private System.Windows.Forms.RadioButton radio仅进货;
        private System.Windows.Forms.RadioButton radio全部;
        private System.Windows.Forms.LinkLabel link修复;
        private System.Windows.Forms.LinkLabel link检查异常;
        private System.Windows.Forms.LinkLabel link查批次;
        #endregion
    }
}
