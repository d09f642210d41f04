/*
 * Shows a searchable customer list and hands the picked customer back through the messenger.
 * getData is the single loader: it filters CustomersBase rows on the search text, sorts them by
 * the cached header sort or by CompanyName, and either replaces ItemList or appends the next page
 * of 1000. ItemList is the grid's data source, so every Clear and Add shows up in dgvProducts.
 * Scrolling near the bottom, header clicks, the search box and the buttons all go through getData,
 * which the shared IsBusy flag keeps from running twice at once. Confirming sends the current row
 * under a token built from MessageID and minimizes the form; closing unregisters it from the
 * messenger.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services;
using BootstrapBlazor.Components;
using FontAwesome.Sharp;
using FreeSql;
using GalaSoft.MvvmLight.Messaging;
using static DORVOLIO.Enums.MessengerType;
using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Linq.Expressions;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class Form选择客户 :FormBase, ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// Rows loaded so far. It can hold fewer than Count while later pages are still unloaded.
        /// </summary>
        private BindingList<CustomersBase> ItemList { get; set; } = new BindingList<CustomersBase>();
        public Form选择客户()
        {
            InitializeComponent();
        }
        public Form选择客户(SessionState session, ReportService reportService, Guid? id = null) : base(session, reportService, id)
        {
            InitializeComponent();
        }
        private void Form选择客户_Load(object sender, EventArgs e)
        {
            dgvCategories.DataGridView2();          
            this.TransFrom();
            // ItemList is passed as the grid's data source, so the grid follows the list as
            // getData fills it.
            dgvProducts.GenDgv([nameof(CustomersBase.CustomerID), nameof(CustomersBase.TaxNumber2), nameof(CustomersBase.TaxNumberAtt), nameof(CustomersBase.PriceType)], isFirstLoad: IsFirstLoad, dataSource: ItemList, dgvState: new string[] { $"{nameof(CustomersBase.CompanyName)}|150", $"{nameof(CustomersBase.Address)}|200" });
            // Programmatic sort mode stops the grid from sorting on a header click by itself, so
            // each click goes through the handler below.
            dgvProducts.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            dgvProducts.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
            {
                // Sorting in memory while only some pages are loaded would only reorder those
                // rows. So the data is queried again from page 1 with the new ORDER BY. Once
                // ItemList.Count reaches Count, the sort is done locally.
                if (ItemList.Count < Count)
                {
                    getData(orderby: $"{columnBindingName} {sortMode}");
                }
                else
                {
                    //前台的order by
                    ItemList.Sort(columnBindingName, sortMode == "asc");
                }
            });           
            dgvProducts.Scroll += (s, f) =>
            {
                if (f.ScrollOrientation == ScrollOrientation.VerticalScroll)
                {
                    var rows = dgvProducts.DisplayedRowCount(true);
                    // NewValue is the first displayed row. With 1000 rows and 25 visible, reaching
                    // row 975 shows the last row and requests page 2.
                    if (f.NewValue >= dgvProducts.RowCount - rows)
                    {
                        getData(more: true);
                    }
                }
            };
            getData();

        }
        /// <summary>
        /// Toggles the category pane. Its grid is filled only the first time it opens, and two
        /// helper columns are hidden. Collapsing the pane clears the selection.
        /// </summary>
        private void btn类别供应商_Click(object sender, EventArgs e)
        {
            this.SplitContainer1.Panel1Collapsed = !this.SplitContainer1.Panel1Collapsed;
            if (dgvCategories.DataSource == null)
            {
                dgvCategories.DataSource = ReportService.类别列表(true, filllByCN: this.FillByCN, all: "全部");
                dgvCategories.Columns[1].Visible = false;
                dgvCategories.Columns[2].Visible = false;
            }
            if (this.SplitContainer1.Panel1Collapsed)
                dgvCategories.ClearSelection();


        }
        private void btn查找_Click(object sender, EventArgs e)
        {
            getData(resetOrderby: true);
        }
        /// <summary>
        /// Sort expression from the last header click. It stays in effect for later pages and
        /// searches until 查找 passes resetOrderby.
        /// </summary>
        string CacheOrderby {get;set; }
        private void getData(bool more = false,bool all=false, string orderby=null, bool resetOrderby = false)
        {
            if (IsBusy) return;
            IsBusy= true;
            // Clears IsBusy after 3 seconds should the query fail. Every return below clears it at
            // once.
            _ = Task.Run(async () => { await Task.Delay(3000);IsBusy = false; });
            if (resetOrderby)
            {
                CacheOrderby = null;
            }
            // A fresh search, a request for all rows, or a new sort restarts at page 1 with an
            // empty list. Only a plain "more" request moves on to the next page.
            if ((!more)||all||orderby!=null)
            {
                Page = 1;
                ItemList.Clear();
            }
            else
            {
                // For example, with 2500 matches and 2500 already loaded, scrolling stops here.
                // With 1000 loaded, Page becomes 2.
                if (ItemList.Count >= Count)
                {
                    IsBusy = false;
                    return; //已到上限, 下5并不刷新
                }
                Page++;
            }
            var 类别供应商 = !SplitContainer1.Panel1Collapsed && dgvCategories.CurrentRow != null ? (int)dgvCategories.CurrentRow.Cells[2].Value : 0;
            var sl0 = State.fsql
                .Select<CustomersBase>()
                .WhereIf(!string.IsNullOrWhiteSpace(textBox查找.Text),
                a =>
                       a.CompanyName.Contains(textBox查找.Text)
                     ||a.ContactName.Contains(textBox查找.Text)
                     || a.Phone.Contains(textBox查找.Text)
                     || a.Address.Contains(textBox查找.Text)
                     || a.City.Contains(textBox查找.Text)
                     || a.Region.Contains(textBox查找.Text)
                     || a.PostalCode.Contains(textBox查找.Text)
                     || a.Country.Contains(textBox查找.Text)
                     || a.TaxNumber.Contains(textBox查找.Text)
                     || a.VIPID.Contains(textBox查找.Text)   
                     );

            // A null orderby keeps the cached sort, so scroll paging keeps the order the user
            // picked.
            CacheOrderby = orderby ?? CacheOrderby;
            if (CacheOrderby != null)
            {
                sl0 = sl0.OrderBy(CacheOrderby);
            }
            else
            {
                sl0 = sl0.OrderBy(a => a.CompanyName);
            }
            // Without paging, every match is loaded. ItemList.Count then equals Count, and later
            // header sorts run in memory.
            if (!all)
                sl0 = sl0.Page(Page, 1000);

            // Count(out Count) stores the total number of matches, ignoring paging, and ToList
            // then fetches just the current page.
            var list = sl0
                .Count(out Count)
                .ToList()
            ;
            if (list.Count == 0)
            {
                if (ItemList.Count == 0)
                    label1.Text = string.Empty;
                IsBusy = false;
            }
            else
            {
                list.ForEach(ItemList.Add);
                // Shows loaded against total, e.g. "1000/2500".
                label1.Text = $"{ItemList.Count}/{Count}";
                IsBusy= false;
            }
        }

        private void btn确定_Click(object sender, EventArgs e)
        {
            if (this.dgvProducts.CurrentRow == null) return;
            try
            {
                var cs= dgvProducts.CurrentRow.DataBoundItem as CustomersBase;
                // The token joins the message name with this form's MessageID, so only recipients
                // registered under that same token receive the customer.
                Messenger.Default.Send(cs, $"{nameof(Messenger选择客户)}{MessageID}");
                // The form is minimized rather than closed, so the instance and its loaded list
                // stay in place.
                WindowState = FormWindowState.Minimized;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Error");
            }
        }

        private void btn取消_Click(object sender, EventArgs e)
        {
            this.Close();
        }
        private void textBox1_TextChanged(object sender, EventArgs e)
        {
            // Keeps the time of the first edit only. Later keystrokes leave TimeStamp as it is.
            TimeStamp = TimeStamp ?? DateTime.Now;
            getData();

        }
        private void dgvdgvSuppliers_cell_click(object sender, DataGridViewCellEventArgs e)
        {
            getData();
        }
        private void dgvCategories_cell_click(object sender, DataGridViewCellEventArgs e)
        {
            getData();
        }

        private void dgvProducts_cell_click(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void btn全部_Click(object sender, EventArgs e)
        {
            getData(all:true);
        }
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Removes this form's messenger registrations so they are not kept after it closes.
            Messenger.Default.Unregister(this);
        }
    }
}
