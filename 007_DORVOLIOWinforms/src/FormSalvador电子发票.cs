/*
 * Shows a pick list of the enumSalvadorPais items that can be searched, sorted and paged, and
 * returns the chosen row through SelectValue with DialogResult.OK. On load the full list is built
 * once into _ItemList. getData then filters it by the search text, applies the cached sort, counts
 * the matches and appends 1000-row pages to the grid-bound ItemList. Scrolling near the bottom
 * asks for the next page, while typing, searching or sorting restart from page one. IsBusy keeps
 * getData from running again before it returns.
 */
using DORVOLIO;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Salvador;
using BootstrapBlazor.Components;
using FontAwesome.Sharp;
using GalaSoft.MvvmLight.Messaging;
using Microsoft.Extensions.DependencyInjection;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class FormSalvador电子发票 : FormBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// Bound to the grid and holds only the pages loaded so far; _ItemList holds every item and
        /// is the source of every query.
        /// </summary>
        private BindingList<BootstrapBlazor.Components.SelectedItem> ItemList { get; set; } = new BindingList<SelectedItem>();
        private List<BootstrapBlazor.Components.SelectedItem> _ItemList { get; set; } = new List<BootstrapBlazor.Components.SelectedItem>();
        public FormSalvador电子发票()
        {
            InitializeComponent();
            dgvProducts.CellClick += new DataGridViewCellEventHandler(this.dgvProducts_cell_click);
            textBox查找.TextChanged += new EventHandler(textBox1_TextChanged);
            btn查找.Click += new EventHandler(btn查找_Click);
            btn确定.Click += new EventHandler(btn确定_Click);
            btn取消.Click += new EventHandler(btn取消_Click);

            this.FormClosing += new FormClosingEventHandler(Form_Closing);
            this.Load += ((e, s) => Form_Load(e, s));
        }

        private void Form_Load(object sender, EventArgs e)
        {

            this.TransFrom();
            // Must be filled before the first getData call, because every query is built from
            // _ItemList.
            _ItemList = typeof(enumSalvadorPais).ToSelectListI18n();
            dgvProducts.GenDgv(
                                  columns: ["Text", "Value"]
                                , addDefaultValueWhenEmpty: IsFirstLoad
                                , dataSource: ItemList
               );
            this.dgvProducts.DGV点击排序();
            this.dgvProducts.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
            {
                // While fewer rows are loaded than match, sorting in memory would order only the
                // loaded pages, so the sort goes to getData, which reloads from page one; once
                // every match is loaded the bound list is sorted in place.
                if (ItemList.Count < Count)
                {
                    this.getData(false, false, $"{columnBindingName} {sortMode}", false);
                }
                else
                {
                    ItemList!.Sort(columnBindingName, sortMode == "asc");
                }

            });

            dgvProducts.Scroll += (s, c) =>
            {
                if (c.ScrollOrientation == ScrollOrientation.VerticalScroll)
                {
                    // Fires when the top visible row reaches the last screenful: with 1000 rows
                    // and 25 fully shown, a NewValue of 975 or more loads the next page.
                    if (c.NewValue >= dgvProducts.RowCount - dgvProducts.DisplayedRowCount(true))
                    {
                        this.getData(true);
                    }
                }
            };
            this.getData(false, false);
        }

        private void btn查找_Click(object sender, EventArgs e)
        {
            // Clears the cached sort, so the search restarts in the list's own order.
            this.getData(false, false, resetOrderby: true);
        }
        private string CacheOrderby { get; set; }
        private void getData(bool more = false, bool all = false, string? orderby = null, bool resetOrderby = false)
        {

            if (this.IsBusy)
            {
                return;
            }
            this.IsBusy = true;

            if (resetOrderby) { this.CacheOrderby = null; }

            // A fresh load, a request for all rows or a new sort order discards what is loaded;
            // only a plain "more" request appends.
            if (more == false || all || orderby != null)
            {
                this.Page = 1;
                ItemList.Clear();
            }
            else
            {
                // Every matching row is already loaded, so there is no further page.
                if (this.ItemList.Count >= this.Count)
                {
                    IsBusy = false;
                    return;
                }
                this.Page++;
            }
            // A row matches when its text or its value contains the search text, ignoring case.
            var query = string.IsNullOrWhiteSpace(textBox查找.Text) ?
                _ItemList :
                _ItemList.Where(a => a.Text.ContainsPlus(this.textBox查找.Text, StringComparison.OrdinalIgnoreCase) || a.Value.ContainsPlus(this.textBox查找.Text, StringComparison.OrdinalIgnoreCase));
            // A null orderby keeps the previous sort, so filtering and paging preserve the last
            // column order.
            this.CacheOrderby = orderby ?? this.CacheOrderby;
            if (!string.IsNullOrEmpty(this.CacheOrderby))
            {
                // The cached string is "column direction": the part before the first space names
                // the property, and a " desc" suffix selects descending.
                query = query.AsQueryable().OrderBy(this.CacheOrderby.Split(' ')[0], this.CacheOrderby.EndsWith(" desc"));
            }
            // Count covers all matching rows, before paging.
            Count = query.Count();

            if (all == false)
            {
                // Page 3, for example, skips 2000 rows and takes the next 1000.
                query = query.Skip((Page - 1) * 1000).Take(1000);
            }
            var items = query.ToList();
            // An empty page leaves the loaded rows in place; the counter is cleared only when
            // nothing at all is shown.
            if (items.Count == 0)
            {
                if (ItemList.Count == 0)
                {
                    this.label1.Text = string.Empty;
                }
                IsBusy = false;
                return;
            }
            items.ForEach(ItemList.Add);
            // Shows loaded and total matches, for example 1000/2500.
            this.label1.Text = string.Format("{0}/{1}", ItemList.Count, Count);
            IsBusy = false;
        }

        public SelectedItem SelectValue { get; set; }
        private void btn确定_Click(object sender, EventArgs e)
        {
            // With no current row the dialog stays open and returns nothing.
            if (this.dgvProducts.CurrentRow == null) return;
            try
            {
                // The as-cast yields null if the bound item is not a SelectedItem.
                this.SelectValue = dgvProducts.CurrentRow.DataBoundItem as SelectedItem;
                this.DialogResult = DialogResult.OK;
                this.Close();
                
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Error");
            }
        }

        private void btn取消_Click(object sender, EventArgs e)
        {
            SelectValue = null;
            this.DialogResult = DialogResult.Cancel;
            this.Close();
        }

        private void textBox1_TextChanged(object? sender, EventArgs? e)//监听文本框内容改变
        {
            // Keeps the time of the first change; later changes leave it alone, while each change
            // reloads from page one.
            this.TimeStamp = this.TimeStamp ?? DateTime.Now;
            this.getData(false, false, null!);
        }

        private void btn全部_Click(object sender, EventArgs e)
        {
            // all=true loads every match at once, without paging.
            this.getData(false, true, null!);
        }


        /// <summary>
        /// Removes this form's Messenger registrations so that a closed form receives no further
        /// messages.
        /// </summary>
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            //注销该窗体
            Messenger.Default.Unregister(this);
        }

        private void dgvProducts_cell_click(object sender, DataGridViewCellEventArgs e)
        {
        }

    }
}
