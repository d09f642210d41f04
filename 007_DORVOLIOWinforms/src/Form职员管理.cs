/*
 * Manages job titles and the staff under each title in a two-grid screen whose data is read and
 * written through State.fsql. Load fills the title list and sets up both grids, then calls 绑定,
 * which clears IsFirstLoad; after that, clicking a title row sets SelectItem, and getData loads
 * the staff whose Title text matches it. Title cell edits are written back through SaveDataOrder,
 * and staff cell edits through ReportService.职员管理详单SaveData. The toolbar buttons insert or delete
 * rows and then reload. SelectItem and ItemDetalisList are the shared state: the staff actions
 * read SelectItem, and each reload replaces ItemDetalisList and rebinds the staff grid.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using GalaSoft.MvvmLight.Messaging;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace DORVOLIO.Winforms {
    /// <summary>
    /// Back-office screen: job titles in the left grid, and the staff under the selected title in
    /// the right grid. Edits are written to the database as each cell edit ends.
    /// </summary>
    public class Form职员管理 : FormBase, Services.ServiceCollectionExtension.ITransientDependency {
        /// <summary>
        /// Staff grid, placed in the right panel of splitContainer1 and bound to ItemDetalisList.
        /// </summary>
        internal DataGridView dgv;
        internal FlowLayoutPanel flpToolbar;
        internal RoundButton btn删除;
        internal RoundButton btn刷新;
        internal RoundButton btn新单;
        private Label label1;
        internal RoundButton btn保存;
        private SplitContainer splitContainer1;
        /// <summary>
        /// Title grid, placed in the left panel and bound to MainItemList.
        /// </summary>
        internal DataGridView dgvMain;
        internal RoundButton btn删除主单;
        internal RoundButton btn添加商品;
        /// <summary>
        /// Bound in 绑定 to the EnableOrderEmployeesSelect setting.
        /// </summary>
        private CheckBox checkBoxProductGroupEnable;
        /// <summary>
        /// Bound in 绑定 to the EnableOrderEmployeesSelectStyleSimple setting.
        /// </summary>
        private CheckBox checkBoxEnableOrderEmployeesSelectStyleSimple;
        private Form选择商品 Form选择商品 { get; set; }

        /// <summary>
        /// The title whose staff are shown. It is set by btn选择批次_Click and cleared when that title
        /// is deleted, and the staff load, add, delete and save paths all use its Title text.
        /// </summary>
        public EmployeeTitle SelectItem { get; set; }

        /// <summary>
        /// Unregisters this form from Messenger.Default, so no message is delivered to it after it
        /// closes.
        /// </summary>
        private void Form_Closing(object sender, FormClosingEventArgs e) {
            //注销当前窗体下的所有事件
            Messenger.Default.Unregister(this);


        }

        private void Form职员管理_Load(object sender, EventArgs e) {
            // Titles are copied into the existing BindingList instead of replacing it, so the grid
            // binding passed to GenDgvEdit stays the same object.
            var mainitem = State.fsql.Select<EmployeeTitle>().ToList();
            MainItemList.Clear();
            mainitem.ForEach(MainItemList.Add);
            //默认加载
            dgvMain.GenDgvEdit(new[] { "ID", "Details" }, null,null,null, 2, null, null, null, "", DataGridViewAutoSizeColumnsMode.Fill, null, 1, null, null, 0, false, null, null,DataGridViewSelectionMode.CellSelect,false,false,IsFirstLoad,MainItemList);
            // A single click on a title row already selects that title and loads its staff.
            this.dgvMain.CellClick += CellDblClick;
            // Any title cell edit writes the current title row back through SaveDataOrder.
            this.dgvMain.CellEndEdit += SaveDataOrder;


            dgv.GenDgvEdit(new[] { "EmployeeID" }, null, null, null, 2, null, null, null, "", DataGridViewAutoSizeColumnsMode.Fill, null, 1, null, null, 0, false, null, null, DataGridViewSelectionMode.CellSelect, false, false, IsFirstLoad, ItemDetalisList);

            dgv.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            // The staff grid is bound to a plain List, so clicking a header sorts through
            // CustomSort and rebinds the result. ItemDetalisList itself keeps the database order.
            this.dgv.DGV点击排序Handler((columnBindingName, sortMode, dgv) => dgv.DataSource = ReportService.CustomSort(columnBindingName, sortMode == "asc", ItemDetalisList));
            // InitializeComponent already subscribes SaveData, so removing it before adding it
            // leaves exactly one subscription and each edit saves once.
            this.dgv.CellEndEdit -= SaveData;
            this.dgv.CellEndEdit += SaveData;
            // Must run after the handlers above, since it clears IsFirstLoad and so enables title
            // selection.
            绑定();
        }



        /// <summary>
        /// Runs last in Load, so clearing IsFirstLoad is what turns title selection on.
        /// </summary>
        private void 绑定() {
            IsFirstLoad = false;
            this.checkBoxProductGroupEnable.绑定设置项Bool("EnableOrderEmployeesSelect", appSetting461.AppSettingAPI_461, DataSourceUpdateMode.OnPropertyChanged);
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.绑定设置项Bool("EnableOrderEmployeesSelectStyleSimple", appSetting461.AppSettingAPI_461, DataSourceUpdateMode.OnPropertyChanged);

            // Each change to either bound setting saves the settings at once; there is no separate
            // save step.
            appSetting461.AppSettingAPI_461.PropertyChanged += (s, e) => {
                // Passes true to the save call on every change, with no debounce, so each checkbox
                // toggle triggers a save.
                appSetting461.AppSettingAPI461_Save(true);
            };
        }

        /// <summary>
        /// getData replaces this list each time instead of editing it in place, so it always holds
        /// only the selected title's staff.
        /// </summary>
        private List<EmployeesLite> ItemDetalisList { get; set; } = new List<EmployeesLite>();
        /// <summary>
        /// A BindingList, so Add and Remove here show up in the title grid with no rebind.
        /// </summary>
        private BindingList<EmployeeTitle> MainItemList { get; set; } = new BindingList<EmployeeTitle>();
        private bool NoEvent { get; set; } = false;
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        /// <summary>
        /// InitializeComponent wires the designer events, including staff-grid double-click to
        /// CellDblClick and CellEndEdit to SaveData.
        /// </summary>
        public Form职员管理(SessionState state, ReportService reportService, ImportExportsService importExportsService, AppSettingDataService appSettingDataService) : base(state: state, reportService: reportService, importExportsService: importExportsService, appSettingDataService: appSettingDataService) {
            InitializeComponent();
            // Each form instance gets its own fresh MessageID.
            this.MessageID = Guid.NewGuid();


        }

        private decimal Lasettotal { get; set; }

        private void btn全部_Click(object sender, EventArgs e) {
            this.getData();
        }

        private void btn刷新_Click(object sender, EventArgs e) {
            // Reloads titles into the same BindingList, the same way Load does.
            var mainitem = State.fsql.Select<EmployeeTitle>().ToList();
            MainItemList.Clear();
            mainitem.ForEach(MainItemList.Add);
            // SelectItem still refers to the object chosen before the reload, so staff are
            // reloaded by that object's Title text.
            if (this.SelectItem != null) {
                this.getData();
            }
        }
        /// <summary>
        /// Also wired to the staff grid's double-click, so a double-click there re-selects from the
        /// title grid's current row.
        /// </summary>
        private void CellDblClick(object sender, DataGridViewCellEventArgs e) {
            btn选择批次_Click(sender, e);
        }

        private void btn新单_Click(object sender, EventArgs e) {
            if (this.SelectItem == null) {
                MessageBox.Show($"请选择职称");
                return;
            }
            // A new staff row gets only its Title; the rest is filled in by editing, which
            // SaveData stores.
            State.fsql.Insert<EmployeesLite>()
                .AppendData(new EmployeesLite() { Title = this.SelectItem.Title })
                .ExecuteAffrows();
            this.getData();

            // getData orders by EmployeeID, so the new row is expected to be last. Scrolls to it
            // and starts editing LastName.
            dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
            // Depends on the staff grid having a column named LastName.
            dgv.CurrentCell = dgv.Rows[dgv.Rows.Count - 1].Cells["LastName"];
            dgv.BeginEdit(true);
        }
        /// <summary>
        /// On any cell edit, writes the whole current title row. Zero affected rows counts as a
        /// failure.
        /// </summary>
        private void SaveDataOrder(object sender, DataGridViewCellEventArgs e) {
            if (dgvMain.CurrentRow == null) return;
            var cust = this.dgvMain.CurrentRow.DataBoundItem as EmployeeTitle;
            // SetSource updates the stored row matching the entity's key with all of the bound
            // object's values.
            var result = this.State.fsql.Update<EmployeeTitle>().SetSource(cust)
                 .ExecuteAffrows();
            if (result == 0) {
                MessageBox.Show($"保存职称出错");
                return;
            }
        }

        private void getData() {
            // Needs SelectItem to be set. Staff are linked to a title by its Title text, not its
            // ID.
            this.ItemDetalisList = State.fsql.Select<EmployeesLite>().Where(a => a.Title == this.SelectItem.Title).OrderBy(a => a.EmployeeID).ToList();
            // Binding to a new List instance is what refreshes the grid, because a plain List
            // raises no change events.
            this.dgv.DataSource = this.ItemDetalisList;
            // Hides the first column again after each rebind.
            this.dgv.Columns[0].Visible = false;
        }

        private void btn删除_Click(object sender, EventArgs e) {
            // With no current row, nothing is deleted.
            if (dgv.CurrentRow == null) return;
            var cust = this.dgv.CurrentRow.DataBoundItem as EmployeesLite;
            // Matches on both EmployeeID and the selected Title, so a row is only deleted while it
            // sits under the shown title.
            this.State.fsql.Delete<EmployeesLite>()
                  .Where(a => a.EmployeeID == cust.EmployeeID && a.Title == this.SelectItem.Title)
                  .ExecuteAffrows();
            // Reloads from the database, so the grid reflects what was actually deleted.
            getData();
        }

        private void btn选择批次_Click(object sender, EventArgs e) {
            // Title selection comes from the title grid's current row, whichever grid raised the
            // event.
            if (dgvMain.CurrentRow == null) return;
            // NoEvent, while true, also blocks selection changes.
            if (IsFirstLoad || NoEvent) return;
            // A row whose bound item is not an EmployeeTitle leaves SelectItem null and the staff
            // grid unchanged.
            this.SelectItem = dgvMain.CurrentRow.DataBoundItem as EmployeeTitle;
            if (this.SelectItem != null) {
                getData();
            }
        }

        private void btn清空选择_Click(object sender, EventArgs e) {
            // Any answer other than No goes on to delete.
            var r = MessageBox.Show("确定要清空内容吗?", "清空", MessageBoxButtons.YesNo);
            if (r == DialogResult.No) return;
            // Removes every staff row under the selected title, not just the current one.
            this.State.fsql.Delete<EmployeesLite>()
                  .Where(a => a.Title == this.SelectItem.Title)
                  .ExecuteAffrows();
            getData();
        }

        private void textBox查找_TextChanged(object sender, EventArgs e) {
            getData();
        }
        /// <summary>
        /// Saves the current staff row after each cell edit, together with the selected title.
        /// </summary>
        private void SaveData(object sender, DataGridViewCellEventArgs e) {
            try {
                if (dgv.CurrentRow == null) return;
                var cust = this.dgv.CurrentRow.DataBoundItem as EmployeesLite;
                var msg = ReportService.职员管理详单SaveData(this.SelectItem, cust);
                // A non-empty returned string is treated as a message to show; an empty or null
                // one means nothing to report.
                if (!string.IsNullOrEmpty(msg)) {
                    MessageBox.Show(msg);
                }
            } catch (Exception ex) {
                // Errors are caught and shown, so a failed save does not escape the edit event;
                // the edited value stays in the grid.
                MessageBox.Show($"保存职员出错,{ex.Message}");
            }


        }

        /// <summary>
        /// Writes the selected title object back as a whole; zero affected rows is reported as an
        /// error.
        /// </summary>
        private void btn保存_Click(object sender, EventArgs e) {
            var result = this.State.fsql.Update<EmployeeTitle>().SetSource(this.SelectItem)
                 .ExecuteAffrows();
            if (result == 0) {
                MessageBox.Show($"保存职称出错");
                return;
            }
        }

        private void btn删除主单_Click(object sender, EventArgs e) {
            if (dgvMain.CurrentRow == null) return;
            var cust = this.dgvMain.CurrentRow.DataBoundItem as EmployeeTitle;
            // cust?.Title keeps the prompt from throwing when the current row has no
            // EmployeeTitle.
            if (MessageBox.Show($"是否删除职称({cust?.Title})?", "询问", MessageBoxButtons.YesNo) == DialogResult.No) {
                return;
            }


            // The title is deleted and removed from the list before the second prompt. Answering
            // No there keeps its staff rows under the old Title text.
            this.State.fsql.Delete<EmployeeTitle>()
                .Where(cust)
                .ExecuteAffrows();

            // Removing from the BindingList drops the row from the title grid with no rebind.
            this.MainItemList.Remove(cust);
            // Reference comparison: if the selected title is the one just deleted, the staff grid
            // is emptied so no later action uses it.
            if (this.SelectItem == cust) {
                this.SelectItem = null;
                this.ItemDetalisList = new List<EmployeesLite>();
                this.dgv.DataSource = this.ItemDetalisList;
            }

            if (MessageBox.Show($"是否删除职称({cust?.Title})关联职员?", "询问", MessageBoxButtons.YesNo) == DialogResult.No) {
                return;
            }


            // Deletes staff by the deleted title's text, which also removes staff under any other
            // title that has the same text.
            this.State.fsql.Delete<EmployeesLite>()
                .Where(a => a.Title == cust.Title)
                .ExecuteAffrows();

        }

        private void btn添加商品_Click(object sender, EventArgs e) {
            // Starts with default values; the Title is filled in by the edit that begins below.
            var itemN = new EmployeeTitle();
            // Inserts a blank title first to get its identity ID. Later edits update this row by
            // that ID.
            var id = State.fsql
               .Insert<EmployeeTitle>().AppendData(itemN)
               .ExecuteIdentity();
            // Narrows the identity value to int, so this depends on IDs staying within int range.
            itemN.ID = (int)id;
            // The new title appears as the last grid row; ending its edit runs SaveDataOrder,
            // which updates this row by its ID.
            this.MainItemList.Add(itemN);
            dgvMain.FirstDisplayedScrollingRowIndex = dgvMain.RowCount - 1;
            dgvMain.CurrentCell = dgvMain.Rows[dgvMain.Rows.Count - 1].Cells["Title"];
            // Opens the Title cell for editing right away, so the new title can be typed in.
            dgvMain.BeginEdit(true);
        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing) {
            // components is only disposed when it exists and the call comes from Dispose rather
            // than the finalizer.
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent() {
            this.dgv = new System.Windows.Forms.DataGridView();
            this.flpToolbar = new System.Windows.Forms.FlowLayoutPanel();
            this.btn添加商品 = new DORVOLIO.Winforms.RoundButton();
            this.btn删除主单 = new DORVOLIO.Winforms.RoundButton();
            this.label1 = new System.Windows.Forms.Label();
            this.btn新单 = new DORVOLIO.Winforms.RoundButton();
            this.btn刷新 = new DORVOLIO.Winforms.RoundButton();
            this.btn删除 = new DORVOLIO.Winforms.RoundButton();
            this.btn保存 = new DORVOLIO.Winforms.RoundButton();
            this.checkBoxProductGroupEnable = new System.Windows.Forms.CheckBox();
            this.splitContainer1 = new System.Windows.Forms.SplitContainer();
            this.dgvMain = new System.Windows.Forms.DataGridView();
            this.checkBoxEnableOrderEmployeesSelectStyleSimple = new System.Windows.Forms.CheckBox();
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer1)).BeginInit();
            this.splitContainer1.Panel1.SuspendLayout();
            this.splitContainer1.Panel2.SuspendLayout();
            this.splitContainer1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgvMain)).BeginInit();
            this.SuspendLayout();
            // 
            // dgv
            // 
            this.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 0);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(628, 427);
            this.dgv.TabIndex = 1;
            this.dgv.CellDoubleClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.CellDblClick);
            this.dgv.CellEndEdit += new System.Windows.Forms.DataGridViewCellEventHandler(this.SaveData);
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
            this.flpToolbar.Controls.Add(this.checkBoxEnableOrderEmployeesSelectStyleSimple);
            this.flpToolbar.Dock = System.Windows.Forms.DockStyle.Top;
            this.flpToolbar.Location = new System.Drawing.Point(0, 0);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(882, 65);
            this.flpToolbar.TabIndex = 2;
            // 
            // btn添加商品
            // 
            this.btn添加商品.Location = new System.Drawing.Point(3, 13);
            this.btn添加商品.Name = "btn添加商品";
            this.btn添加商品.Size = new System.Drawing.Size(84, 41);
            this.btn添加商品.TabIndex = 15;
            this.btn添加商品.Text = "添加职称";
            this.btn添加商品.UseVisualStyleBackColor = true;
            this.btn添加商品.Click += new System.EventHandler(this.btn添加商品_Click);
            // 
            // btn删除主单
            // 
            this.btn删除主单.Location = new System.Drawing.Point(93, 13);
            this.btn删除主单.Name = "btn删除主单";
            this.btn删除主单.Size = new System.Drawing.Size(68, 41);
            this.btn删除主单.TabIndex = 3;
            this.btn删除主单.Text = "删除";
            this.btn删除主单.UseVisualStyleBackColor = true;
            this.btn删除主单.Click += new System.EventHandler(this.btn删除主单_Click);
            // 
            // label1
            // 
            this.label1.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.label1.Location = new System.Drawing.Point(174, 15);
            this.label1.Margin = new System.Windows.Forms.Padding(10, 5, 10, 10);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(65, 38);
            this.label1.TabIndex = 11;
            this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            // 
            // btn新单
            // 
            this.btn新单.Location = new System.Drawing.Point(252, 13);
            this.btn新单.Name = "btn新单";
            this.btn新单.Size = new System.Drawing.Size(84, 41);
            this.btn新单.TabIndex = 10;
            this.btn新单.Text = "新加职员";
            this.btn新单.UseVisualStyleBackColor = true;
            this.btn新单.Click += new System.EventHandler(this.btn新单_Click);
            // 
            // btn刷新
            // 
            this.btn刷新.Location = new System.Drawing.Point(342, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(61, 41);
            this.btn刷新.TabIndex = 9;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new System.EventHandler(this.btn刷新_Click);
            // 
            // btn删除
            // 
            this.btn删除.Location = new System.Drawing.Point(409, 13);
            this.btn删除.Name = "btn删除";
            this.btn删除.Size = new System.Drawing.Size(58, 41);
            this.btn删除.TabIndex = 3;
            this.btn删除.Text = "删除";
            this.btn删除.UseVisualStyleBackColor = true;
            this.btn删除.Click += new System.EventHandler(this.btn删除_Click);
            // 
            // btn保存
            // 
            this.btn保存.Location = new System.Drawing.Point(473, 13);
            this.btn保存.Name = "btn保存";
            this.btn保存.Size = new System.Drawing.Size(76, 41);
            this.btn保存.TabIndex = 14;
            this.btn保存.Text = "保存";
            this.btn保存.UseVisualStyleBackColor = true;
            this.btn保存.Click += new System.EventHandler(this.btn保存_Click);
            // 
            // checkBoxProductGroupEnable
            // 
            this.checkBoxProductGroupEnable.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.checkBoxProductGroupEnable.AutoSize = true;
            this.checkBoxProductGroupEnable.Location = new System.Drawing.Point(555, 28);
            this.checkBoxProductGroupEnable.Name = "checkBoxProductGroupEnable";
            this.checkBoxProductGroupEnable.Padding = new System.Windows.Forms.Padding(3, 0, 0, 0);
            this.checkBoxProductGroupEnable.Size = new System.Drawing.Size(135, 16);
            this.checkBoxProductGroupEnable.TabIndex = 23;
            this.checkBoxProductGroupEnable.Text = "启用销售单职员列表";
            this.checkBoxProductGroupEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.checkBoxProductGroupEnable.UseVisualStyleBackColor = true;
            // 
            // splitContainer1
            // 
            this.splitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.splitContainer1.Location = new System.Drawing.Point(0, 65);
            this.splitContainer1.Name = "splitContainer1";
            // 
            // splitContainer1.Panel1
            // 
            this.splitContainer1.Panel1.Controls.Add(this.dgvMain);
            // 
            // splitContainer1.Panel2
            // 
            this.splitContainer1.Panel2.Controls.Add(this.dgv);
            this.splitContainer1.Size = new System.Drawing.Size(882, 427);
            this.splitContainer1.SplitterDistance = 246;
            this.splitContainer1.SplitterWidth = 8;
            this.splitContainer1.TabIndex = 7;
            // 
            // dgvMain
            // 
            this.dgvMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvMain.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvMain.Location = new System.Drawing.Point(0, 0);
            this.dgvMain.Name = "dgvMain";
            this.dgvMain.RowTemplate.Height = 23;
            this.dgvMain.Size = new System.Drawing.Size(246, 427);
            this.dgvMain.TabIndex = 2;
            // 
            // checkBoxEnableOrderEmployeesSelectStyleSimple
            // 
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.Anchor = System.Windows.Forms.AnchorStyles.Left;
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.AutoSize = true;
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.Location = new System.Drawing.Point(696, 28);
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.Name = "checkBoxEnableOrderEmployeesSelectStyleSimple";
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.Padding = new System.Windows.Forms.Padding(3, 0, 0, 0);
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.Size = new System.Drawing.Size(123, 16);
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.TabIndex = 24;
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.Text = "下拉使用列表方式";
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.checkBoxEnableOrderEmployeesSelectStyleSimple.UseVisualStyleBackColor = true;
            // 
            // Form职员管理
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(882, 492);
            this.Controls.Add(this.splitContainer1);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form职员管理";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "职员管理";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form职员管理_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            this.splitContainer1.Panel1.ResumeLayout(false);
            this.splitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer1)).EndInit();
            this.splitContainer1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgvMain)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
