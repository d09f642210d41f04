/*
 * Maintains product expiry-date records in two grids: the left grid lists ProductsDatesGroup rows,
 * and the right grid shows the ProductsDates detail rows of the group held in SelectItem. A
 * product is added through a picker form, which replies over the MvvmLight Messenger on a token
 * built from MessageID. The handler creates the group through ReportService and reloads the left
 * list. Clicking a left row sets SelectItem and calls getData, which loads that group's details.
 * Edits in either grid are saved on CellEndEdit, while NoEvent and IsFirstLoad stop selection
 * handling during a rebuild or before Load finishes.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using GalaSoft.MvvmLight.Messaging;
using FreeSql;
using System.Linq.Expressions;
using DORVOLIO.Models.Dto;
using System.Drawing;
using System.Linq;
using Rookie.Component;
using static DORVOLIO.Services.ServiceCollectionExtension;
using MessageToken = DORVOLIO.Enums.MessengerType;

namespace DORVOLIO.Winforms
{
    public class Form商品过期日 : FormBase, ITransientDependency
    {
        /// <summary>
        /// Data source of the right grid. getData replaces it and rebinds it rather than changing
        /// it in place.
        /// </summary>
        private List<ProductsDates> ItemDetalisList { get; set; } = new List<ProductsDates>();
        private BindingList<ProductsDatesGroup> MainItemList { get; set; } = new BindingList<ProductsDatesGroup>();
        /// <summary>
        /// Set true while the message handler rebuilds MainItemList, so btn选择批次_Click returns early
        /// during that rebuild.
        /// </summary>
        private bool NoEvent { get; set; } = false;
        /// <summary>
        /// The group whose details are shown on the right. It is null until a row is picked or a
        /// product is added, and getData and btn清空选择_Click read its ID.
        /// </summary>
        public ProductsDatesGroup SelectItem { get; set; }
        public Form商品过期日(SessionState state
            , ReportService reportService
            , ImportExportsService importExportsService
            , AppSettingDataService appSettingDataService)
            : base(state, reportService, importExportsService, appSettingDataService: appSettingDataService)
        {
            InitializeComponent();
            // A per-instance ID that makes the messenger token unique, so a picker opened with
            // this ID (see btn添加商品_Click) reaches only this form.
            MessageID = Guid.NewGuid();
            Messenger.Default.Register<ProductsNameOnly2>(this, $"{nameof(MessageToken.Messenger选择商品)}{MessageID}", (message) =>
            {
                try
                {
                    this.Text = message.ProductName;
                    // Any existing group for the product blocks adding it again, so a product
                    // gets at most one new group from here.
                    if (State.fsql.Select<ProductsDatesGroup>().Where(a => a.ProductID == message.ProductID).Any())
                    {
                        MessageBox.Show("已经存在");
                        return;
                    }
                    NoEvent = true;
                    // The new group becomes the selection before the list is reloaded from the
                    // database with its product and detail navigations.
                    SelectItem = ReportService.新建商品过期日(message.ProductID);

                    var ds = (State.fsql.Select<ProductsDatesGroup>()
                    .Include(a => a.ProductsNamePrices)
                    .IncludeMany(a => a.Details, null)).ToList();
                    MainItemList.Clear();
                    ds.ForEach(MainItemList.Add);
                    // Moves the current cell to the last row of the rebuilt left grid, with
                    // NoEvent still set.
                    dgvMain.CurrentCell = dgvMain.Rows[dgvMain.Rows.Count - 1].Cells["ProductName"];
                    NoEvent = false;

                    this.ToastSuccess("添加" + this.Text + "成功");
                }
                catch (Exception ex)
                {
                    MessageBox.Show(ex.Message, "Error");
                }
            }
            );
        }
        decimal Lasettotal { get; set; }
        private void btn全部_Click(object sender, EventArgs e)
        {
            getData();
        }
        private void btn刷新_Click(object sender, EventArgs e)
        {
            // Unlike Load and the message handler, this query has no Include or IncludeMany, so
            // ProductsNamePrices and Details are not filled on reloaded rows.
            var ds = State.fsql.Select<ProductsDatesGroup>().ToList();
            MainItemList.Clear();
            ds.ForEach(MainItemList.Add);
            if (SelectItem != null) getData();
        }
        private void CellDblClick(object sender, DataGridViewCellEventArgs e)
        {
            btn选择批次_Click(sender, e);
        }
        private void btn新单_Click(object sender, EventArgs e)
        {
            if (SelectItem == null)
            {
                MessageBox.Show("请选择商品");
                return;
            }
            // Inserts a detail row that carries only the product and group keys. The grid is then
            // reloaded and scrolled to its last row so the user can type the Date.
            State.fsql.Insert<ProductsDates>().AppendData(new ProductsDates() { ProductID = SelectItem.ProductID, GroupID = SelectItem.ID }).ExecuteAffrows();
            getData();
            dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
            dgv.CurrentCell = dgv.Rows[dgv.Rows.Count - 1].Cells["Date"];
        }
        private void SaveDataOrder(object sender, DataGridViewCellEventArgs e)
        {
            if (dgvMain.CurrentRow == null) return;
            ProductsDatesGroup cust = dgvMain.CurrentRow.DataBoundItem as ProductsDatesGroup;
            // SetSource updates the row matching the bound object's key. Zero affected rows means
            // nothing was saved.
            if (State.fsql.Update<ProductsDatesGroup>().SetSource(cust).ExecuteAffrows() == 0)
            {
                MessageBox.Show("保存主单出错");
            }
        }
        void getData()
        {
            // Loads only the selected group's details, ordered by the linked product's barcode.
            ItemDetalisList = State.fsql.Select<ProductsDates>().Where(a => a.GroupID == SelectItem.ID).OrderBy(a => a.ProductsLites.BarCode).ToList(a => new ProductsDates
            {
            });
            dgv.DataSource = ItemDetalisList;
            // Reassigning DataSource regenerates the columns, so the first column has to be hidden
            // again after every load.
            dgv.Columns[0].Visible = false;
        }
        private void btn删除_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            ProductsDates cust = dgv.CurrentRow.DataBoundItem as ProductsDates;
            // Where(entity) deletes by the bound row's primary key. The grid is then reloaded from
            // the database.
            State.fsql.Delete<ProductsDates>().Where(cust).ExecuteAffrows();
            getData();
        }
        private void btn选择批次_Click(object sender, EventArgs e)
        {
            if (dgvMain.CurrentRow == null) return;
            // IsFirstLoad is cleared in 绑定 at the end of Load, so clicks before then do nothing.
            if (IsFirstLoad || NoEvent) return;
            SelectItem = dgvMain.CurrentRow.DataBoundItem as ProductsDatesGroup;
            if (SelectItem != null)
            {
                getData();
            }
        }
        private void btn清空选择_Click(object sender, EventArgs e)
        {
            if (MessageBox.Show("确定要清空内容吗?", "清空", MessageBoxButtons.YesNo) == DialogResult.No)
                return;
            // Removes every detail row of the selected group, but only after the user confirms.
            State.fsql.Delete<ProductsDates>().Where(a => a.GroupID == SelectItem.ID).ExecuteAffrows();
            getData();
        }
        private void textBox查找_TextChanged(object sender, EventArgs e)
        {
            getData();
        }
        private void SaveData(object sender, DataGridViewCellEventArgs e)
        {
            try
            {
                if (dgv.CurrentRow == null) return;
                ProductsDates cust = dgv.CurrentRow.DataBoundItem as ProductsDates;
                // The service reports problems as a returned message, and a non-empty string is
                // shown to the user. Exceptions are caught and shown as a save error.
                var msg = ReportService.商品过期日详单SaveData(SelectItem, cust);
                if (!string.IsNullOrEmpty(msg))
                {
                    MessageBox.Show(msg);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("保存详单出错," + ex.Message);
            }
        }
        private void btn保存_Click(object sender, EventArgs e)
        {
            // Saves the currently selected group, not the focused row, unlike SaveDataOrder.
            if (State.fsql.Update<ProductsDatesGroup>().SetSource(SelectItem).ExecuteAffrows() == 0)
            {
                MessageBox.Show("保存主单出错");
            }
        }
        private void btn删除主单_Click(object sender, EventArgs e)
        {
            if (dgvMain.CurrentRow == null) return;
            ProductsDatesGroup cust = dgvMain.CurrentRow.DataBoundItem as ProductsDatesGroup;
            if (MessageBox.Show("是否删除组合条目(" + cust?.ProductName + ")?", "询问", MessageBoxButtons.YesNo) == DialogResult.No)
            {
                return;
            }
            // Deletes the group first and then its detail rows by GroupID. Removing it from the
            // BindingList then updates the left grid without a reload.
            State.fsql.Delete<ProductsDatesGroup>().Where(cust).ExecuteAffrows();
            State.fsql.Delete<ProductsDates>().Where(a => a.GroupID == cust.ID).ExecuteAffrows();
            MainItemList.Remove(cust);
        }
        Form选择商品 Form选择商品 { get; set; }

        private void btn添加商品_Click(object sender, EventArgs e)
        {
            // Reuses the open picker window, and creates a new one only when none exists or the
            // old one was closed and disposed.
            if (Form选择商品 == null || Form选择商品.IsDisposed)
            {
                Form选择商品 = new Form选择商品(State, ReportService, MessageID);
            }
            Form选择商品.Show();
        }
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Drops every messenger registration for this form, so the closed form no longer
            // receives picker replies.
            Messenger.Default.Unregister(this);
        }
        private void Form商品过期日_Load(object sender, EventArgs e)
        {
            var ds = (State.fsql.Select<ProductsDatesGroup>()
                .Include(a => a.ProductsNamePrices)
                .IncludeMany(a => a.Details, null)).ToList();

            MainItemList.Clear();
            ds.ForEach(MainItemList.Add);
            dgvMain.GenDgvEdit(new string[] { nameof(ProductsDatesGroup.ID),
                  nameof(ProductsDatesGroup.ProductID),
                  nameof(ProductsDatesGroup.Details),
                  nameof(ProductsDatesGroup.ProductsNamePrices) },
                  null, null, null, 2, null, null, null, "",
                  DataGridViewAutoSizeColumnsMode.Fill, null, 1d, null, null, 0, false, null, null,
                  DataGridViewSelectionMode.CellSelect, false, false,
                  IsFirstLoad, MainItemList,
                  true, false, false, null);
            // A single click on the left grid goes through CellDblClick to btn选择批次_Click, which
            // sets the selection.
            dgvMain.CellClick += CellDblClick;
            dgvMain.CellEndEdit += SaveDataOrder;

            dgv.GenDgvEdit(null, new string[] { nameof(ProductsDates.Date), nameof(ProductsDates.Type), nameof(ProductsDates.LastOperation) },
               null, null, 2, null, null, null, "",
               DataGridViewAutoSizeColumnsMode.Fill, null, 1d, null, null, 0, false, null, null,
               DataGridViewSelectionMode.CellSelect, false, false,
               IsFirstLoad, ItemDetalisList,
               true, false, false, null);
            // With programmatic sorting, header clicks run the handler below. It rebinds the right
            // grid to ItemDetalisList sorted by the clicked column, ascending when sortMode is
            // "asc".
            dgv.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            dgv.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
            {

                dgv.DataSource = ReportService.CustomSort(columnBindingName, sortMode == "asc", ItemDetalisList);

            });
            // InitializeComponent already attached SaveData. Removing it before adding it again
            // leaves one subscription, so each edit saves once.
            dgv.CellEndEdit -= SaveData;
            dgv.CellEndEdit += SaveData;

            绑定();
        }
        void 绑定()
        {
            // Clearing this flag enables the selection handler once both grids are set up.
            IsFirstLoad = false;

            // Binds the checkbox to the ProductsDatesGroupEnable setting. Any later property
            // change on that settings object saves the settings.
            checkBoxProductGroupEnable.绑定设置项Bool(nameof(appSetting461.AppSettingAPI_461.ProductsDatesGroupEnable), appSetting461.AppSettingAPI_461);
            appSetting461.AppSettingAPI_461.PropertyChanged += (s, e) => appSetting461.AppSettingAPI461_Save(true);

        }

        internal DataGridView dgv;
        internal FlowLayoutPanel flpToolbar;
        internal RoundButton btn删除;
        internal RoundButton btn刷新;
        internal RoundButton btn新单;
        private Label label1;
        internal RoundButton btn保存;
        private SplitContainer splitContainer1;
        internal DataGridView dgvMain;
        internal RoundButton btn删除主单;
        internal RoundButton btn添加商品;
        private CheckBox checkBoxProductGroupEnable;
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
        /// Places the toolbar on top and a split container below it, with groups on the left and
        /// details on the right. It also wires the buttons' Click events and the detail grid's
        /// CellDoubleClick and CellEndEdit.
        /// </summary>
        private void InitializeComponent()
        {
            this.dgv = new DataGridView();
            this.flpToolbar = new FlowLayoutPanel();
            this.btn添加商品 = new RoundButton();
            this.btn删除主单 = new RoundButton();
            this.label1 = new Label();
            this.btn新单 = new RoundButton();
            this.btn刷新 = new RoundButton();
            this.btn删除 = new RoundButton();
            this.btn保存 = new RoundButton();
            this.checkBoxProductGroupEnable = new CheckBox();
            this.splitContainer1 = new SplitContainer();
            this.dgvMain = new DataGridView();
            ((ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            ((ISupportInitialize)(this.splitContainer1)).BeginInit();
            this.splitContainer1.Panel1.SuspendLayout();
            this.splitContainer1.Panel2.SuspendLayout();
            this.splitContainer1.SuspendLayout();
            ((ISupportInitialize)(this.dgvMain)).BeginInit();
            this.SuspendLayout();
            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = DockStyle.Fill;
            this.dgv.Location = new Point(0, 0);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new Size(628, 427);
            this.dgv.TabIndex = 1;
            this.dgv.CellDoubleClick += new DataGridViewCellEventHandler(this.CellDblClick);
            this.dgv.CellEndEdit += new DataGridViewCellEventHandler(this.SaveData);
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.btn添加商品);
            this.flpToolbar.Controls.Add(this.btn删除主单);
            this.flpToolbar.Controls.Add(this.label1);
            this.flpToolbar.Controls.Add(this.btn新单);
            this.flpToolbar.Controls.Add(this.btn刷新);
            this.flpToolbar.Controls.Add(this.btn删除);
            this.flpToolbar.Controls.Add(this.btn保存);
            this.flpToolbar.Controls.Add(this.checkBoxProductGroupEnable);
            this.flpToolbar.Dock = DockStyle.Top;
            this.flpToolbar.Location = new Point(0, 0);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new Size(882, 65);
            this.flpToolbar.TabIndex = 2;
            // 
            // btn添加商品
            // 
            this.btn添加商品.Location = new Point(3, 13);
            this.btn添加商品.Name = "btn添加商品";
            this.btn添加商品.Size = new Size(84, 41);
            this.btn添加商品.TabIndex = 15;
            this.btn添加商品.Text = "添加商品";
            this.btn添加商品.UseVisualStyleBackColor = true;
            this.btn添加商品.Click += new EventHandler(this.btn添加商品_Click);
            // 
            // btn删除主单
            // 
            this.btn删除主单.Location = new Point(93, 13);
            this.btn删除主单.Name = "btn删除主单";
            this.btn删除主单.Size = new Size(68, 41);
            this.btn删除主单.TabIndex = 3;
            this.btn删除主单.Text = "删除";
            this.btn删除主单.UseVisualStyleBackColor = true;
            this.btn删除主单.Click += new EventHandler(this.btn删除主单_Click);
            // 
            // label1
            // 
            this.label1.Anchor = AnchorStyles.None;
            this.label1.Location = new Point(174, 15);
            this.label1.Margin = new Padding(10, 5, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new Size(65, 38);
            this.label1.TabIndex = 11;
            this.label1.TextAlign = ContentAlignment.BottomCenter;
            // 
            // btn新单
            // 
            this.btn新单.Location = new Point(252, 13);
            this.btn新单.Name = "btn新单";
            this.btn新单.Size = new Size(84, 41);
            this.btn新单.TabIndex = 10;
            this.btn新单.Text = "新加日期";
            this.btn新单.UseVisualStyleBackColor = true;
            this.btn新单.Click += new EventHandler(this.btn新单_Click);
            // 
            // btn刷新
            // 
            this.btn刷新.Location = new Point(342, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new Size(61, 41);
            this.btn刷新.TabIndex = 9;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new EventHandler(this.btn刷新_Click);
            // 
            // btn删除
            // 
            this.btn删除.Location = new Point(409, 13);
            this.btn删除.Name = "btn删除";
            this.btn删除.Size = new Size(58, 41);
            this.btn删除.TabIndex = 3;
            this.btn删除.Text = "删除";
            this.btn删除.UseVisualStyleBackColor = true;
            this.btn删除.Click += new EventHandler(this.btn删除_Click);
            // 
            // btn保存
            // 
            this.btn保存.Location = new Point(473, 13);
            this.btn保存.Name = "btn保存";
            this.btn保存.Size = new Size(76, 41);
            this.btn保存.TabIndex = 14;
            this.btn保存.Text = "保存";
            this.btn保存.UseVisualStyleBackColor = true;
            this.btn保存.Click += new EventHandler(this.btn保存_Click);
            // 
            // checkBoxProductGroupEnable
            // 
            this.checkBoxProductGroupEnable.Anchor = AnchorStyles.Left;
            this.checkBoxProductGroupEnable.AutoSize = true;
            this.checkBoxProductGroupEnable.Location = new Point(555, 28);
            this.checkBoxProductGroupEnable.Name = "checkBoxProductGroupEnable";
            this.checkBoxProductGroupEnable.Padding = new Padding(3, 0, 0, 0);
            this.checkBoxProductGroupEnable.Size = new Size(75, 16);
            this.checkBoxProductGroupEnable.TabIndex = 23;
            this.checkBoxProductGroupEnable.Text = "启用提醒";
            this.checkBoxProductGroupEnable.TextAlign = ContentAlignment.MiddleCenter;
            this.checkBoxProductGroupEnable.UseVisualStyleBackColor = true;
            // 
            // splitContainer1
            // 
            this.splitContainer1.Dock = DockStyle.Fill;
            this.splitContainer1.Location = new Point(0, 65);
            this.splitContainer1.Name = "splitContainer1";
            this.splitContainer1.Panel1.Controls.Add(this.dgvMain);
            this.splitContainer1.Panel2.Controls.Add(this.dgv);
            this.splitContainer1.Size = new Size(882, 427);
            this.splitContainer1.SplitterDistance = 246;
            this.splitContainer1.SplitterWidth = 8;
            this.splitContainer1.TabIndex = 7;
            // 
            // dgvMain
            // 
            this.dgvMain.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvMain.Dock = DockStyle.Fill;
            this.dgvMain.Location = new Point(0, 0);
            this.dgvMain.Name = "dgvMain";
            this.dgvMain.RowTemplate.Height = 23;
            this.dgvMain.Size = new Size(246, 427);
            this.dgvMain.TabIndex = 2;
            // 
            // Form商品过期日
            // 
            this.AutoScaleDimensions = new SizeF(6F, 12F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(882, 492);
            this.Controls.Add(this.splitContainer1);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form商品过期日";
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "商品过期日";
            this.FormClosing += new FormClosingEventHandler(this.Form_Closing);
            this.Load += new EventHandler(this.Form商品过期日_Load);
            ((ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.splitContainer1.Panel1.ResumeLayout(false);
            this.splitContainer1.Panel2.ResumeLayout(false);
            ((ISupportInitialize)(this.splitContainer1)).EndInit();
            this.splitContainer1.ResumeLayout(false);
            ((ISupportInitialize)(this.dgvMain)).EndInit();
            this.ResumeLayout(false);
        }
    }
}
