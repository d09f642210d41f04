/*
 * Shows the values of the enumSalvadorPais enum as a searchable, sortable grid and returns the row
 * the user picks. On load the form builds the full list once from the enum, binds the grid to a
 * second list, and calls getData to fill it. Search, sort clicks and scrolling all go back through
 * getData, which filters, orders and pages the full list into the bound list. The IsBusy flag
 * stops these calls from overlapping. OK stores the current row in SelectValue and closes with
 * DialogResult.OK, and Cancel clears it.
 */
using DORVOLIO.i18n;
using DORVOLIO.Models.Entity;
using DORVOLIO.Salvador;
using DORVOLIO.Services;
using BootstrapBlazor.Components;
using GalaSoft.MvvmLight.Messaging;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public class FormSelectSalvadorPais : FormBase, ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// List bound to the grid. It holds only the pages loaded so far, and getData clears it or
        /// appends to it.
        /// </summary>
        private BindingList<SelectedItem> ItemList { get; set; } = new BindingList<SelectedItem>();
        /// <summary>
        /// Full list built from the enum on load. Every search and sort reads from it and never
        /// changes it.
        /// </summary>
        List<SelectedItem> _ItemList { get; set; } = new List<SelectedItem>();
        private System.ComponentModel.IContainer components = null;
        internal System.Windows.Forms.SplitContainer SplitContainer1;
        internal System.Windows.Forms.DataGridView dgvProducts;
        internal System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1;
        private System.Windows.Forms.TextBox textBox查找;
        internal RoundButton btn查找;
        private System.Windows.Forms.Label label1;
        internal RoundButton btn确定;
        internal RoundButton btn取消;
        /// <summary>
        /// Wires the control events here. Data is not read until Load fires.
        /// </summary>
        public FormSelectSalvadorPais()
        {
            InitializeComponent();
            dgvProducts.CellClick += dgvProducts_cell_click;
            textBox查找.TextChanged += textBox1_TextChanged;
            btn查找.Click += btn查找_Click;
            btn确定.Click += btn确定_Click;
            btn取消.Click += btn取消_Click;
            FormClosing += Form_Closing;
            Load += Form_Load;
        }
        private void Form_Load(object sender, EventArgs e)
        {
            this.TransFrom(true);
            _ItemList = typeof(enumSalvadorPais).ToSelectListI18n();
            // The grid is bound to ItemList, so any later Clear or Add on that list shows up in
            // the grid.
            dgvProducts.GenDgv(headerText: ["Text", "Value"], headerTextI18n: true, autoSizeColumns: DataGridViewAutoSizeColumnsMode.Fill, ds: ItemList, isFirstLoad: IsFirstLoad);
            dgvProducts.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            dgvProducts.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
            {
                // When fewer rows are loaded than match, a client sort would order only the loaded
                // pages. So the query is run again with the new order, restarting at page 1.
                if (ItemList.Count < Count)
                {
                    getData(false, false, columnBindingName + " " + sortMode);//server sort
                }
                else
                    ItemList.Sort(columnBindingName, sortMode == "asc");//client sort
            });

            //无限滚动
            dgvProducts.Scroll += (s, c) =>
            {
                if (c.ScrollOrientation == ScrollOrientation.VerticalScroll)
                {
                    //往下滚动
                    if (c.NewValue >= dgvProducts.RowCount - dgvProducts.DisplayedRowCount(true))
                        getData(true);
                }
            };

            getData();
        }
        private void btn查找_Click(object sender, EventArgs e)
        {
            getData(false, false, null, true);
        }
        string CacheOrderby { get; set; }
        /// <summary>
        /// Handles three cases. A fresh query from page 1 happens when more is false, when all is
        /// true, or when an order is given. Otherwise the next page is appended, unless every
        /// matching row is already loaded.
        /// </summary>
        private void getData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
        {
            // A call made while IsBusy is set is dropped. The flag clears when the call ends.
            if (IsBusy) return;
            IsBusy = true;

            if (resetOrderby)
                CacheOrderby = null;
            if ((!more || all) || orderby != null)
            {
                Page = 1;
                ItemList.Clear();
            }
            else
            {
                if (ItemList.Count >= Count) { IsBusy = false; return; }
                Page += 1;
            }

            List<SelectedItem> list;
            IEnumerable<SelectedItem> ies = string.IsNullOrWhiteSpace(textBox查找.Text) ?
                _ItemList :
                _ItemList.Where(a => (a.Text).ContainsPlus(textBox查找.Text, StringComparison.OrdinalIgnoreCase) || (a.Value).ContainsPlus(textBox查找.Text, StringComparison.OrdinalIgnoreCase)) ;
            
            // The order is remembered between calls, so paging and search keep the last column
            // sort. For example, "Text desc" sorts by Text in descending order.
            CacheOrderby = orderby ?? CacheOrderby;
            if (!string.IsNullOrEmpty(CacheOrderby))
                ies = ies.AsQueryable().OrderBy(CacheOrderby.Split(' ')[0], CacheOrderby.EndsWith(" desc"));
            // Count is taken before paging, so it is the number of matching rows.
            Count = ies.Count();
            // Pages are 1000 rows. Page 3 skips 2000 rows and takes the next 1000.
            if (!all)
                ies = ies.Skip((Page - 1) * 1000).Take(1000);
            list = ies.ToList();

            if (list.Count == 0)
            {
                if (ItemList.Count == 0)
                    label1.Text = string.Empty;
                IsBusy = false;
            }
            else
            {
                list.ForEach(ItemList.Add);
                // Shows loaded/total, for example "1000/2500".
                label1.Text = string.Format("{0}/{1}", ItemList.Count, Count);
                IsBusy = false;
            }
        }
        public SelectedItem SelectValue { get; set; }
        private void btn确定_Click(object sender, EventArgs e)
        {
            // Does nothing when no row is selected, so SelectValue keeps its previous value.
            if (dgvProducts.CurrentRow == null) return;
            try
            {
                SelectValue = dgvProducts.CurrentRow.DataBoundItem as SelectedItem;
                DialogResult = System.Windows.Forms.DialogResult.OK;
                Close();
            }
            catch (Exception ex) { MessageBox.Show(ex.Message, "Error"); }
        }
        private void btn取消_Click(object sender, EventArgs e)
        {
            // SelectValue is set to null so the caller cannot read a pick made earlier.
            SelectValue = null;
            DialogResult = System.Windows.Forms.DialogResult.Cancel;
            Close();
        }
        /// <summary>
        /// Every edit reruns the search from page 1. TimeStamp is set only on the first change.
        /// </summary>
        private void textBox1_TextChanged(object sender, EventArgs e)
        {
            TimeStamp = TimeStamp ?? DateTime.Now;
            getData();
        }
        /// <summary>
        /// Loads all matching rows at once with no paging.
        /// </summary>
        private void btn全部_Click(object sender, EventArgs e)
        {
            getData(false, true);
        }
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            Messenger.Default.Unregister(this);
        }
        private void dgvProducts_cell_click(object sender, DataGridViewCellEventArgs e)
        {
        }
        #region 关闭前释放其他资源
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #endregion

        #region Windows 窗体设计器生成的代码
        /// <summary>
        /// Lays out the grid in the second panel of a split container, with the first panel
        /// collapsed. The search box, count label and buttons sit in a flow panel docked at the
        /// bottom.
        /// </summary>
        private void InitializeComponent()
        {
            SplitContainer1 = new System.Windows.Forms.SplitContainer();
            dgvProducts = new System.Windows.Forms.DataGridView();
            FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            textBox查找 = new System.Windows.Forms.TextBox();
            btn查找 = new RoundButton();
            label1 = new System.Windows.Forms.Label();
            btn确定 = new RoundButton();
            btn取消 = new RoundButton();
            ((System.ComponentModel.ISupportInitialize)SplitContainer1).BeginInit();
            SplitContainer1.Panel1.SuspendLayout();
            SplitContainer1.Panel2.SuspendLayout();
            SplitContainer1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)dgvProducts).BeginInit();
            FlowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // SplitContainer1
            // 
            SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
            SplitContainer1.Location = new System.Drawing.Point(0, 0);
            SplitContainer1.Name = "SplitContainer1";
            // 
            // SplitContainer1.Panel1
            // 
            SplitContainer1.Panel1Collapsed = true;
            // 
            // SplitContainer1.Panel2
            // 
            SplitContainer1.Panel2.Controls.Add(dgvProducts);
            SplitContainer1.Panel2.Padding = new System.Windows.Forms.Padding(3);
            SplitContainer1.Size = new System.Drawing.Size(800, 387);
            SplitContainer1.SplitterDistance = 243;
            SplitContainer1.SplitterWidth = 10;
            SplitContainer1.TabIndex = 7;
            // 
            // dgvProducts
            // 
            dgvProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dgvProducts.Dock = System.Windows.Forms.DockStyle.Fill;
            dgvProducts.Location = new System.Drawing.Point(3, 3);
            dgvProducts.Name = "dgvProducts";
            dgvProducts.RowTemplate.Height = 23;
            dgvProducts.Size = new System.Drawing.Size(794, 381);
            dgvProducts.TabIndex = 1;
            // 
            // FlowLayoutPanel1
            // 
            FlowLayoutPanel1.Controls.Add(textBox查找);
            FlowLayoutPanel1.Controls.Add(btn查找);
            FlowLayoutPanel1.Controls.Add(label1);
            FlowLayoutPanel1.Controls.Add(btn确定);
            FlowLayoutPanel1.Controls.Add(btn取消);
            FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom;
            FlowLayoutPanel1.Location = new System.Drawing.Point(0, 387);
            FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            FlowLayoutPanel1.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            FlowLayoutPanel1.Size = new System.Drawing.Size(800, 63);
            FlowLayoutPanel1.TabIndex = 6;
            // 
            // textBox查找
            // 
            textBox查找.Anchor = System.Windows.Forms.AnchorStyles.None;
            textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            textBox查找.Location = new System.Drawing.Point(10, 20);
            textBox查找.Margin = new System.Windows.Forms.Padding(10);
            textBox查找.Name = "textBox查找";
            textBox查找.Size = new System.Drawing.Size(261, 26);
            textBox查找.TabIndex = 0;
            // 
            // btn查找
            // 
            btn查找.Anchor = System.Windows.Forms.AnchorStyles.None;
            btn查找.Location = new System.Drawing.Point(284, 13);
            btn查找.Name = "btn查找";
            btn查找.Size = new System.Drawing.Size(61, 41);
            btn查找.TabIndex = 2;
            btn查找.Text = "查找";
            btn查找.UseVisualStyleBackColor = true;
            // 
            // label1
            // 
            label1.Anchor = System.Windows.Forms.AnchorStyles.None;
            label1.AutoSize = true;
            label1.Location = new System.Drawing.Point(358, 32);
            label1.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
            label1.Name = "label1";
            label1.Size = new System.Drawing.Size(0, 12);
            label1.TabIndex = 7;
            label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // btn确定
            // 
            btn确定.Anchor = System.Windows.Forms.AnchorStyles.None;
            btn确定.Location = new System.Drawing.Point(371, 13);
            btn确定.Name = "btn确定";
            btn确定.Size = new System.Drawing.Size(146, 41);
            btn确定.TabIndex = 3;
            btn确定.Text = "确定";
            btn确定.UseVisualStyleBackColor = true;
            // 
            // btn取消
            // 
            btn取消.Anchor = System.Windows.Forms.AnchorStyles.None;
            btn取消.Location = new System.Drawing.Point(523, 13);
            btn取消.Name = "btn取消";
            btn取消.Size = new System.Drawing.Size(146, 41);
            btn取消.TabIndex = 5;
            btn取消.Text = "取消";
            btn取消.UseVisualStyleBackColor = true;
            // 
            // FormSelectSalvadorPais
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(800, 450);
            Controls.Add(SplitContainer1);
            Controls.Add(FlowLayoutPanel1);
            Name = "FormSelectSalvadorPais";
            Text = "Pais";
            SplitContainer1.Panel1.ResumeLayout(false);
            SplitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)SplitContainer1).EndInit();
            SplitContainer1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)dgvProducts).EndInit();
            FlowLayoutPanel1.ResumeLayout(false);
            FlowLayoutPanel1.PerformLayout();
            this.ResumeLayout(false);
        }
        #endregion
    }
}
