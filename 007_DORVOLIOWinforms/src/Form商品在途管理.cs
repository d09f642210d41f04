/*
 * Manages in-transit purchase batches (ProductsInTransit rows). getData fills _list from
 * ReportService.在途查询 and binds it to the editable list grid dgv. PrepareExportData then turns
 * _list into a pivot DataTable for dgvFinal, and isExport chooses which of the two grids is
 * visible. Batches picked in either grid collect in _listSelect, which the submit button sends
 * through the messenger as DirectDto items and which can later be deleted. A separate import panel
 * fills productInTransitTemplates from Excel or the clipboard, matches the codes against
 * ProductsLite in 处理数据 and inserts the resulting batches. Handlers change the shared fields first
 * and then call refreshUI, which is the one place that syncs the controls with them.
 */
using System;
using System.ComponentModel;
using System.Threading.Tasks;
using FreeSql;
using System.Collections.Generic;
using System.Data;
using System.Windows.Forms;
using GalaSoft.MvvmLight.Messaging;
using Microsoft.Extensions.DependencyInjection;
using System.Linq;
using System.Drawing;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using DORVOLIO.win;
using MiniExcelLibs;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// Every handler works on the same instance fields, so the order matters: reload with getData
    /// before anything reads _list, and call refreshUI after changing _listSelect, isExport or
    /// isImport.
    /// </summary>
    public class Form商品在途管理 : FormBase, ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// The picker window is kept between clicks so the same one can be shown again. It is
        /// replaced once it has been disposed.
        /// </summary>
        private Form选择商品 Form选择商品;
        private DateTime? _timeStamp;
        /// <summary>
        /// Batches from the last getData. dgv binds to this list, and in-memory sorting, the pivot
        /// and the date-cell lookups in dgvFinal all read it.
        /// </summary>
        private List<ProductsInTransit> _list = new List<ProductsInTransit>();
        /// <summary>
        /// Batches chosen for the next purchase order. Three handlers add to it: 选择批次, the pivot
        /// header click and the pivot double-click. Submit, clear and delete read it.
        /// </summary>
        private List<ProductsInTransit> _listSelect = new List<ProductsInTransit>();

        /// <summary>
        /// Batches built by the last matching pass in 处理数据. Execute inserts them and then replaces
        /// the list with an empty one.
        /// </summary>
        private List<ProductsInTransit> productInTransitAdd = new List<ProductsInTransit>();

        /// <summary>
        /// A BindingList, so the Clear and Add calls made by the import handlers show up in dgv导入,
        /// which Load binds to this list.
        /// </summary>
        private BindingList<ProductInTransitTemplate> productInTransitTemplates = new BindingList<ProductInTransitTemplate>();
        /// <summary>
        /// The pivot last produced by 在途导出. It is bound to dgvFinal and is the table written by the
        /// Excel export.
        /// </summary>
        private DataTable dataTable = new DataTable();
        /// <summary>
        /// Guards the search-box handler against re-entry. It is separate from the IsBusy flag that
        /// Form_Activated uses.
        /// </summary>
        private bool _isBusy = false;
        /// <summary>
        /// True while the pivot grid is shown and dgv is hidden.
        /// </summary>
        private bool isExport = true;
        /// <summary>
        /// True while the import panel covers the form.
        /// </summary>
        private bool isImport = false;
        /// <summary>
        /// Set by double-clicking an unmatched import row. The next activation reruns matching and
        /// clears it.
        /// </summary>
        private bool isWaitingProcess = false;
        /// <summary>
        /// Set after submit. The next activation asks whether to delete the submitted batches, then
        /// clears it.
        /// </summary>
        private bool isWaitingClean = false;
        /// <summary>
        /// Static, so the first captured default cell color is shared by every instance of this
        /// form.
        /// </summary>
        private static Color? defaultCellBackColor = null;
        private static Font defaultCellFont = null;
        /// <summary>
        /// Owned by this form and disposed in Dispose.
        /// </summary>
        private readonly Font highlightFont = new System.Drawing.Font("黑体", 15);

        internal System.Windows.Forms.DataGridView dgv;
        internal System.Windows.Forms.CheckBox checkBox过滤库存;
        internal System.Windows.Forms.FlowLayoutPanel flpToolbar;
        internal RoundButton btn添加商品;
        internal RoundButton btn隐藏;
        internal RoundButton btn选择批次;
        private System.Windows.Forms.NumericUpDown numericUpDown库存;
        public System.Windows.Forms.TextBox textBox查找;
        internal RoundButton btn全部;
        internal System.Windows.Forms.CheckBox checkBox过滤隐藏;
        private System.Windows.Forms.NumericUpDown numericUpDown到货天数;
        internal System.Windows.Forms.CheckBox checkBox过期天数;
        internal System.Windows.Forms.CheckBox checkBox详细;
        internal RoundButton btn刷新;
        private System.Windows.Forms.FlowLayoutPanel flpOrder;
        private System.Windows.Forms.Label label选定批次数量;
        private System.Windows.Forms.NumericUpDown Val选定批次数量;
        private System.Windows.Forms.Label label选定批次;
        private System.Windows.Forms.TextBox textBox选定批次;
        internal RoundButton btn清空选择;
        internal RoundButton btn提交;
        internal RoundButton btn导入;
        private System.Windows.Forms.GroupBox groupBox导入;
        internal RoundButton btn导入关闭;
        internal RoundButton btn导入执行;
        internal System.Windows.Forms.DataGridView dgv导入;
        internal RoundButton btn导入粘贴;
        internal RoundButton btnExcel导入;
        private System.Windows.Forms.Label label导入说明;
        internal RoundButton btn导入模板;
        internal RoundButton btn导出;
        internal System.Windows.Forms.CheckBox checkBox仅在途商品;
        internal System.Windows.Forms.DataGridView dgvFinal;
        internal RoundButton btn切换;
        internal RoundButton btn导入清空;
        internal RoundButton btn删除;
        internal RoundButton btn清理选中数据;
        internal System.Windows.Forms.CheckBox checkBox显示订货数;
        private System.ComponentModel.IContainer components = null;

        public Form商品在途管理(GlobalValue 公共, SessionState state, ReportService reportService) : base(公共, state, reportService)
        {
            InitializeComponent();
            // refreshUI enables the button again once the selected quantity is above zero.
            btn提交.Enabled = false;
            // The import panel fills and overlays the form, and refreshUI shows it only while
            // isImport is set.
            groupBox导入.BringToFront();
            groupBox导入.Dock = DockStyle.Fill;
            // Each instance gets its own ID. It is used in the messenger token and handed to the
            // picker.
            this.MessageID = Guid.NewGuid();
            // The token carries this form's MessageID, which is also handed to the picker when it
            // is created. Picks made in another instance's picker therefore do not reach pr.
            Messenger.Default.Register<ProductsNameOnly2>(this, $"Messenger选择商品{MessageID}", pr);//注册
        }

        /// <summary>
        /// Setup runs in order: list columns, list sorting, import grid, pivot grid styling and
        /// handlers. Only after that does IsFirstLoad turn false. The first data load waits 500 ms
        /// and then runs on the UI thread.
        /// </summary>
        private async void Form商品在途管理_Load(object sender, EventArgs e)
        {
            // This runs while IsFirstLoad is still true, and the value is passed on to GenDgvEdit.
            Reset();
            dgv.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            // Sorting runs in memory on _list and the grid is rebound to the result.
            dgv.DGV点击排序Handler((columnBindingName, sortMode, dgv) => dgv.DataSource = ReportService.CustomSort<ProductsInTransit>(columnBindingName, sortMode == "asc", _list));
            // The import grid binds to productInTransitTemplates. Its Remark column is read-only
            // and drawn in dark orange, because 处理数据 writes match results there.
            dgv导入.GenDgvEdit(IsFirstLoad, productInTransitTemplates, null, new List<DgvColumns>()
            {
                new DgvColumns("Remark", 0, foreColor: System.Drawing.Color.DarkOrange, ReadOnly: true)
            });
            dgv导入.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            // The import rows are sorted in place in the BindingList, so the grid follows the new
            // order.
            dgv导入.DGV点击排序Handler((columnBindingName, sortMode, dgv) => productInTransitTemplates.Sort(columnBindingName, sortMode == "asc"));
            dgvFinal.DataGridView2();
            dgvFinal.ColumnHeaderMouseClick += dgvFinal_ColumnHeaderMouseClick;
            dgvFinal.CellDoubleClick += dgvFinal_CellDoubleClick;
            // Cleared after both grids are set up, so later Reset calls pass false.
            IsFirstLoad = false;
            refreshUI();
            await Task.Delay(500);
            this.Invoke(new Action(() =>
            {
                // isExport starts true, so this first load also builds the pivot.
                getData();
                dgv.SelectionMode = DataGridViewSelectionMode.CellSelect;
            }));
        }

        private async void Form_Activated(object sender, EventArgs e)
        {
            // IsBusy keeps activations from overlapping while the delayed work is pending. The
            // rest runs on the UI thread through Invoke.
            if (IsBusy) return;
            IsBusy = true;
            // The short delay lets the activation finish before any work or dialog starts.
            await Task.Delay(100);
            this.Invoke(new Action(() =>
            {
                // isWaitingProcess is set by double-clicking an unmatched import row. When the
                // user comes back after adding the product, matching runs again over the same
                // rows.
                if (isWaitingProcess && isImport && productInTransitTemplates.Count > 0)
                {
                    处理数据();
                }

                if (isWaitingClean)
                {
                    isWaitingClean = false;
                    // Asked only once per submit, because the flag is cleared before the dialog
                    // opens.
                    if (MessageBox.Show("已生成进货单, 是否清理选中数据?", "询问", MessageBoxButtons.YesNo) == DialogResult.Yes)
                    {
                        // Deletes the rows for the selected entities, then resets the selection so
                        // the next order starts empty.
                        State.fsql.Delete<ProductsInTransit>().Where(_listSelect).ExecuteAffrows();
                        // The selection is replaced with a new empty list, so the deleted entities
                        // no longer take part in any selection.
                        _listSelect = new List<ProductsInTransit>();
                        getData();
                        refreshUI();
                    }
                }
                IsBusy = false;
            }));
        }//重回

        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Drops every registration for this form so the messenger no longer calls into it
            // after closing.
            Messenger.Default.Unregister(this);  //注销
        }

        private void Reset()
        {
            // The visible columns follow the checkboxes. Hide is shown when 详细 is checked or 过滤隐藏
            // is unchecked, and dropped only when 过滤隐藏 is on and 详细 is off.
            dgv.GenDgvEdit(IsFirstLoad, _list, new string[]
            {
                "ArrivalDays|50", "UserCode", "ProductName|120", "Quantity|60", checkBox显示订货数.Checked? "OrderQuantity|60":null,
                "UnitsInStock|60", "SupplierName", checkBox详细.Checked? "AddDate":null, "ArrivalDate",
                checkBox详细.Checked? "LastDate" :null, !(!checkBox详细.Checked && checkBox过滤隐藏.Checked) ? "Hide|40":null
            }, new[] { checkBox详细.Checked ? "PricePurchase|60":null });
            // The remaining visible columns can be edited, and SaveData writes every committed
            // edit back.
            dgv.Columns["ProductName"].ReadOnly = true;
            dgv.Columns["UnitsInStock"].ReadOnly = true;

        }

        /// <summary>
        /// Reads every filter control and reloads. If 在途查询 throws, the message box shows the error
        /// and _list keeps its previous contents, because the assignment never happens.
        /// </summary>
        private void getData()
        {
            try
            {
                // The NumericUpDown value is decimal and is truncated to int here. It defaults to
                // 5 from the designer.
                var days = (int)numericUpDown到货天数.Value;
                // The second argument is always passed as 0 from this form.
                _list = ReportService.在途查询(textBox查找.Text, 0, checkBox过期天数.Checked, days, checkBox过滤隐藏.Checked, checkBox过滤库存.Checked, numericUpDown库存.Value, checkBox仅在途商品.Checked);
                // Binding a plain List gives no change notification, so every change in this form
                // reloads and rebinds.
                dgv.DataSource = _list;

                // isExport starts true, so the pivot is the default view and is rebuilt on every
                // reload while it is shown.
                if (isExport)
                {
                    PrepareExportData();
                }
            }
            catch (Exception e)
            {
                MessageBox.Show(e.Message, "Error");
            }
        }

        private void btn添加商品_Click(object sender, EventArgs e)
        {
            // Reuses the picker window until it has been closed and disposed.
            if (Form选择商品 == null || Form选择商品.IsDisposed)
            {
                // The picker receives this form's MessageID, so its picks reach pr on the matching
                // token.
                Form选择商品 = new Form选择商品(State, ReportService, MessageID);
            }
            Form选择商品.Show();
        }

        private void btn删除_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null)
            {
                return;
            }
            // The confirmation text shows the name, arrival date and quantity, so the user can
            // check which batch will be deleted.
            var current = dgv.CurrentRow.DataBoundItem as ProductsInTransit;
            if (MessageBox.Show($"是否删除条目({current.ProductName} 到货日期{current.ArrivalDate} 数量 {current.Quantity})?", "询问", MessageBoxButtons.YesNo) == DialogResult.No)
            {
                return;
            }
            // Deletes the database row that matches this entity, then reloads to drop it from the
            // grid.
            State.fsql.Delete<ProductsInTransit>().Where(current).ExecuteAffrows();
            getData();
        }

        private void btn隐藏_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null)
            {
                return;
            }
            // This is the bound object in _list, so setting Hide changes the grid's data before
            // the save.
            var current = dgv.CurrentRow.DataBoundItem as ProductsInTransit;
            // Hiding sets the flag and saves the whole entity. Whether the row stays visible
            // depends on 过滤隐藏.
            current.Hide = true;
            State.fsql.Update<ProductsInTransit>().SetSource(current).ExecuteAffrows();
            getData();
        }

        /// <summary>
        /// Adds the batch under the list grid's current row to the order selection. A double-click
        /// in dgv calls this too.
        /// </summary>
        private void btn选择批次_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null)
            {
                return;
            }
            var current = dgv.CurrentRow.DataBoundItem as ProductsInTransit;
            // A batch is selected only once, judged by ID. Batches with a Quantity of zero or less
            // are not added.
            if (_listSelect.Select(a => a.ID).ToList().Contains(current.ID))
            {
                MessageBox.Show("已经选择");
            }
            else
            {
                // A batch with zero or negative quantity is skipped without a message, though
                // refreshUI still runs.
                if (current.Quantity > 0)
                {
                    _listSelect.Add(current);
                }
                refreshUI();
            }
        }

        /// <summary>
        /// Rebuilds the summary from _listSelect every time instead of updating it step by step.
        /// For example, batches A x 5 and B x 3 give a total of 8 and the text "A x 5,\r\nB x
        /// 3,\r\n".
        /// </summary>
        private void refreshUI()
        {
            // Submit is allowed only when the selected quantities sum to more than zero.
            btn提交.Enabled = _listSelect.Sum(a => a.Quantity) > 0;
            Val选定批次数量.Value = 0;
            textBox选定批次.Text = "";
            foreach (var item in _listSelect)
            {
                // NumericUpDown throws if the running total leaves its range, which is set to
                // ±int.MaxValue in InitializeComponent.
                Val选定批次数量.Value += item.Quantity;
                textBox选定批次.Text += $"{item.UserCode} x {item.Quantity},\r\n";
            }
            // Import mode hides both toolbars behind the import panel. isExport switches between
            // the pivot and the list.
            groupBox导入.Visible = isImport;
            flpToolbar.Visible = !isImport;
            flpOrder.Visible = !isImport;
            // Single-batch selection is offered only in list view, and bulk deletion of the
            // selection only in pivot view.
            btn选择批次.Visible = !isExport;
            btn清理选中数据.Visible = isExport;
            dgv.Visible = !isExport;
        }

        private void btn提交_Click(object sender, EventArgs e)
        {
            // refreshUI runs first so the summary shown matches the list that is about to be sent.
            refreshUI();
            if (_listSelect.Count == 0)
            {
                MessageBox.Show("请选择批次");
                return;
            }
            // One DTO is created per selected batch with no merging. Two batches with the same
            // BarCode become two entries.
            var _directDto = new List<DirectDto>();
            _listSelect.ForEach(a => _directDto.Add(new DirectDto
            {
                BarCode = a.BarCode,
                Quantity = a.Quantity,
            }));

            // Whatever listens on this token builds the purchase order. isWaitingClean makes the
            // next activation of this form offer to delete the submitted batches.
            Messenger.Default.Send(_directDto, "Messenger生成进货单");
            // _listSelect is left as it is here. It is cleared only if the user agrees to delete
            // after returning to this form.
            isWaitingClean = true;
        }

        private void btn清空选择_Click(object sender, EventArgs e)
        {
            // Empties both the grid's cell selection and the batch list, and refreshUI disables
            // submit because the total is now 0.
            dgvFinal.ClearSelection();
            _listSelect.Clear();
            refreshUI();
        }

        /// <summary>
        /// Every change to the search text reloads the list with the current filters.
        /// </summary>
        private void textBox查找_TextChanged(object sender, EventArgs e)
        {
            _timeStamp = _timeStamp ?? DateTime.Now;
            // The flag is cleared only after the synchronous reload has finished.
            if (_isBusy) return;
            _isBusy = true;
            getData();
            _isBusy = false;
        }

        /// <summary>
        /// Runs on CellEndEdit in dgv. The row under CurrentRow is the one that was just edited.
        /// </summary>
        private void SaveData(object sender, DataGridViewCellEventArgs e)
        {
            if (dgv.CurrentRow == null)
            {
                return;
            }

            var current = dgv.CurrentRow.DataBoundItem as ProductsInTransit;
            // Every committed cell edit stamps ModifyDate and writes the whole row back.
            current.ModifyDate = DateTime.Now;
            State.fsql.Update<ProductsInTransit>().SetSource(current).ExecuteAffrows();

            // Only an edit to ArrivalDays reloads the list; other edits are saved without
            // refetching.
            if (e.ColumnIndex == dgv.Columns["ArrivalDays"].Index)
            {
                getData();
            }
        }

        private void btn全部_Click(object sender, EventArgs e)
        {
            // Columns are rebuilt from the current checkboxes before the reload. The filter values
            // themselves are not changed.
            Reset();
            getData();
        }

        private void btn刷新_Click(object sender, EventArgs e)
        {
            getData();
        }

        /// <summary>
        /// Reset must come before getData because the visible columns depend on the checkboxes.
        /// </summary>
        private void checkBox仅在途商品_CheckedChanged(object sender, EventArgs e)
        {
            Reset();
            getData();
        }

        /// <summary>
        /// Shared by the 过滤库存, 过期天数, 过滤隐藏 and 详细 checkboxes. Each of them can change the column set
        /// as well as the query.
        /// </summary>
        private void apply_Changed(object sender, EventArgs e)
        {
            Reset();
            getData();
        }

        private void CellDblClick(object sender, DataGridViewCellEventArgs e)
        {
            btn选择批次_Click(sender, e);
        }

        /// <summary>
        /// A value change only reloads, because the columns do not depend on the number.
        /// </summary>
        private void numericUpDown过期天数_ValueChanged(object sender, EventArgs e)
        {
            getData();
        }

        private void numericUpDown库存_ValueChanged(object sender, EventArgs e)
        {
            getData();
        }

        /// <summary>
        /// In list view, an empty pivot leaves isExport false, so the list stays visible.
        /// </summary>
        private void btn切换_Click(object sender, EventArgs e)
        {
            try
            {
                // In list view this builds the pivot, which sets isExport only if the pivot has
                // rows. In pivot view it switches back to the list.
                if (!isExport)
                {
                    PrepareExportData();
                }
                else
                {
                    isExport = false;
                }
                dgv.Visible = !isExport;
            }
            catch (Exception)
            {
                // Any exception while building the pivot ends here, and refreshUI still runs
                // afterwards.
                MessageBox.Show("导出失败");
            }
            refreshUI();
        }

        /// <summary>
        /// The pivot is built from _list in memory, not from a new query. Run getData first if the
        /// database may have changed.
        /// </summary>
        private void PrepareExportData()
        {
            dataTable = ReportService.在途导出(_list, checkBox显示订货数.Checked);
            // Unbinds first, so an empty result leaves the grid blank instead of showing the old
            // pivot.
            dgvFinal.DataSource = null;

            // An empty pivot falls back to the list view.
            if (dataTable.Rows.Count == 0)
            {
                isExport = false;
                refreshUI();
                MessageBox.Show("数据为空");
            }
            else
            {
                dgvFinal.SelectionMode = DataGridViewSelectionMode.CellSelect;
                dgvFinal.DataSource = dataTable;
                foreach (DataGridViewColumn column in dgvFinal.Columns)
                {
                    // Headers take the DataTable column caption.
                    column.HeaderText = dataTable.Columns[column.DataPropertyName].Caption;
                    // Sorting is off because a header click selects a date column instead.
                    column.SortMode = DataGridViewColumnSortMode.NotSortable;
                    // Every column except 品名 is centered.
                    if (column.HeaderText != "品名")
                    {
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                    }
                }
                dgvFinal.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
                // The table from 在途导出 must have 编号 and 品名 columns.
                dgvFinal.Columns["编号"].AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells;
                dgvFinal.Columns["品名"].AutoSizeMode = DataGridViewAutoSizeColumnMode.None;
                dgvFinal.Columns["品名"].Width = 200;
                // The last two rows get their own background colors to set them apart from the
                // data rows.
                dgvFinal.Rows[dgvFinal.Rows.Count - 1].DefaultCellStyle.BackColor = Color.GhostWhite;
                dgvFinal.Rows[dgvFinal.Rows.Count - 2].DefaultCellStyle.BackColor = Color.AntiqueWhite;
                // Set only after the grid is fully styled, so an empty pivot never counts as the
                // pivot view.
                isExport = true;
            }
        }

        private void btn导出_Click(object sender, EventArgs e)
        {
            try
            {
                // Exporting from list view builds the pivot first, which also switches the form to
                // pivot view.
                if (!isExport)
                {
                    PrepareExportData();
                    dgv.Visible = false;
                }
                // Ticks vary the file name on each export.
                string filename = GenExportFilename($"商品在途_{DateTime.Now.Ticks}.xlsx", "EXP_PDF");
                // The header row and the first column stay frozen in the sheet.
                MiniExcel.SaveAs(filename, dataTable, overwriteFile: true, printHeader: true, excelType: ExcelType.XLSX, configuration: new MiniExcelLibs.OpenXml.OpenXmlConfiguration
                {
                    TableStyles = MiniExcelLibs.OpenXml.TableStyles.None,
                    AutoFilter = false,
                    FastMode = true,
                    FreezeRowCount = 1,
                    FreezeColumnCount = 1
                }, sheetName: "Sheet1");
                MessageBox.Show("导出完成 " + filename);
                filename.Locatefile();
            }
            catch (Exception)
            {
                MessageBox.Show("导出失败");
            }
        }

        /// <summary>
        /// Each click toggles the import panel, and refreshUI shows or hides it together with both
        /// toolbars.
        /// </summary>
        private void btn导入_Click(object sender, EventArgs e)
        {
            isImport = !isImport;
            refreshUI();
        }

        private void btnExcel导入_Click(object sender, EventArgs e)
        {
            // Disabled before loading so that matches from the previous rows cannot be executed
            // against the new ones.
            btn导入执行.Enabled = false;
            // An empty name means the dialog was cancelled, so the current import rows stay as
            // they are.
            string filename = GenOpenFilename("商品在途导入", "Excel文件 (*.xlsx)|*.xlsx");
            if (string.IsNullOrEmpty(filename))
            {
                return;
            }
            // MiniExcel maps header names to properties, so the sheet needs UserCode, Quantity and
            // ArrivalDate headers, as the template export writes them.
            var res = MiniExcel.Query<ProductInTransitTemplate>(filename).ToList();
            if (res.Count == 0)
            {
                MessageBox.Show("没有数据");
                return;
            }
            // The loaded rows replace the current ones, and matching runs on them straight away.
            productInTransitTemplates.Clear();
            res.ForEach(productInTransitTemplates.Add);
            处理数据();
        }

        /// <summary>
        /// Matches the import rows to products, builds productInTransitAdd and writes a remark on
        /// each row. The Excel load, the clipboard paste and a form activation after an unmatched
        /// row was double-clicked all call it.
        /// </summary>
        private void 处理数据()
        {
            // Cleared at the start, so one activation triggers only one rerun.
            isWaitingProcess = false;
            if (productInTransitTemplates.Count == 0)
            {
                return;
            }
            // A fresh list on every pass, so rows from an earlier pass cannot be inserted twice.
            productInTransitAdd = new List<ProductsInTransit>();
            // Codes are trimmed, blanks are skipped and duplicates removed. Each code may match
            // either a product's UserCode or its BarCode.
            var items = productInTransitTemplates.Where(a => !string.IsNullOrWhiteSpace(a.UserCode)).Select(a => a.UserCode.Trim()).Distinct().ToList();
            var ds = State.fsql.Select<ProductsLite>().Where(a => items.Contains(a.UserCode) || items.Contains(a.BarCode))
                .ToList(a => new { a.ProductID, a.UserCode, a.BarCode, a.ProductName, a.PricePurchase, a.UnitsInStock, CompanyName = a.Suppliers.CompanyName });
            // When nothing matches, the method returns with Execute still disabled, since both
            // load paths disable it before calling here, and the remarks stay as they were.
            if (ds.Count == 0)
            {
                MessageBox.Show("没有找到商品");
                return;
            }
            foreach (var item in productInTransitTemplates)
            {
                // The row takes the first loaded product whose UserCode or BarCode equals the
                // trimmed code, ignoring case.
                var product = ds.FirstOrDefault(a => !string.IsNullOrWhiteSpace(item.UserCode) && (string.Equals(a.UserCode, item.UserCode.Trim(), StringComparison.OrdinalIgnoreCase) ||
                                                       string.Equals(a.BarCode, item.UserCode.Trim(), StringComparison.OrdinalIgnoreCase)));
                if (product == null)
                {
                    // This exact text marks the row as unmatched, and the double-click handler
                    // checks for it.
                    item.Remark = "[双击添加商品资料]";
                    continue;
                }
                // The batch takes the product's ID, purchase price and supplier name, and the
                // arrival date and quantity from the import row.
                productInTransitAdd.Add(new ProductsInTransit
                {
                    ProductID = product.ProductID,
                    PricePurchase = (decimal?)product.PricePurchase,
                    SupplierName = product.CompanyName,
                    ArrivalDate = item.ArrivalDate,
                    Quantity = item.Quantity,
                });
                // The remark shows the stock with thousands separators and the product name.
                item.Remark = $"库存 {product.UnitsInStock:n0}, {product.ProductName} ";
            }
            // Warns when the number of products found differs from the number of distinct codes,
            // for example 3 codes with 2 products found.
            if (ds.Count != items.Count())
            {
                MessageBox.Show("部分商品没有找到");
            }
            // Execute stays disabled until a load finds at least one product.
            btn导入执行.Enabled = true;
        }

        private void btn导入模板_Click(object sender, EventArgs e)
        {
            // The file name and folder come from the base form's GenExportFilename.
            var filename = GenExportFilename("商品在途导入模板.xlsx", "EXP_PDF");
            // The template is written from the current import rows, using the three columns the
            // import reads.
            MiniExcel.SaveAs(filename, productInTransitTemplates, overwriteFile: true, printHeader: true, excelType: ExcelType.XLSX, configuration: new MiniExcelLibs.OpenXml.OpenXmlConfiguration
            {
                TableStyles = MiniExcelLibs.OpenXml.TableStyles.None,
                AutoFilter = false,
                DynamicColumns = new MiniExcelLibs.Attributes.DynamicExcelColumn[] {
                    new MiniExcelLibs.Attributes.DynamicExcelColumn("UserCode"){Width=15 },
                    new MiniExcelLibs.Attributes.DynamicExcelColumn("Quantity"){Width=15 },
                    new MiniExcelLibs.Attributes.DynamicExcelColumn("ArrivalDate"){Width=15 },
                }
            }, sheetName: "Sheet1");
            MessageBox.Show("导出完成 " + filename);
            filename.Locatefile();
        }

        /// <summary>
        /// Each clipboard line must hold code, quantity and date separated by tabs, in that order.
        /// </summary>
        private void btn导入粘贴_Click(object sender, EventArgs e)
        {
            btn导入执行.Enabled = false;
            try
            {
                // 从剪贴板获取文本
                string data = Clipboard.GetText();

                if (string.IsNullOrEmpty(data))
                {
                    MessageBox.Show("剪贴板中没有数据");
                    return;
                }

                // 分割行和列
                string[] rows = data.Split(new[] { "\r\n" }, StringSplitOptions.RemoveEmptyEntries);
                List<ProductInTransitTemplate> list = new List<ProductInTransitTemplate>();
                foreach (string row in rows)
                {
                    // 处理每行数据
                    string[] cells = row.Split('\t');
                    // Lines with fewer than three cells or a blank quantity are skipped. A header
                    // line also fails the quantity parse below and is skipped.
                    if (cells.Length < 3 || string.IsNullOrWhiteSpace(cells[1]))
                    {
                        continue;
                    }

                    if (!int.TryParse(cells[1], out int quantity))
                    {
                        continue;
                    }

                    // The date is parsed with the current culture's formats.
                    if (!DateTime.TryParse(cells[2], out DateTime arrivalDate))
                    {
                        continue;
                    }
                    var one = new ProductInTransitTemplate
                    {
                        UserCode = cells[0],
                        Quantity = quantity,
                        ArrivalDate = arrivalDate,
                        Remark = string.Empty
                    };
                    list.Add(one);
                }

                // The current rows are replaced even when no line was valid. 处理数据 then returns at
                // once on the empty list.
                productInTransitTemplates.Clear();
                list.ForEach(productInTransitTemplates.Add);
                处理数据();
            }
            catch (Exception ex)
            {
                MessageBox.Show("导入失败: " + ex.Message);
            }
        }

        /// <summary>
        /// Execute is enabled only after a matching pass that found at least one product.
        /// </summary>
        private void btn导入执行_Click(object sender, EventArgs e)
        {
            // Inserts the batches built by the last matching pass; unmatched rows are not among
            // them.
            State.fsql.Insert<ProductsInTransit>().AppendData(productInTransitAdd).ExecuteAffrows();
            // Reset so that a second click cannot insert the same batches again. The button is
            // disabled as well.
            productInTransitAdd = new List<ProductsInTransit>();
            btn导入执行.Enabled = false;
            getData();
            MessageBox.Show($"导入完成");
            // The import panel closes after the reload, and refreshUI shows the toolbars again.
            isImport = false;
            refreshUI();
        }

        private void btn导入关闭_Click(object sender, EventArgs e)
        {
            isImport = false;
            refreshUI();
        }

        /// <summary>
        /// Double-clicking an unmatched import row sends its code to whatever listens for new
        /// products.
        /// </summary>
        private void dgv导入_CellDoubleClick(object sender, DataGridViewCellEventArgs e)
        {
            var current = dgv导入.CurrentRow.DataBoundItem as ProductInTransitTemplate;
            // Only unmatched rows, with an empty remark or the placeholder text, ask for a new
            // product.
            if (current.Remark == "" || current.Remark == "[双击添加商品资料]")
            {
                Messenger.Default.Send(current.UserCode, "Messenger在途商品添加");
                // Matching reruns over the same rows when this form is activated again.
                isWaitingProcess = true;
            }
        }

        /// <summary>
        /// Clears the rows and the pending batches, so nothing is left for Execute.
        /// </summary>
        private void btn导入清空_Click(object sender, EventArgs e)
        {
            productInTransitTemplates.Clear();
            productInTransitAdd = new List<ProductsInTransit>();
            btn导入执行.Enabled = false;
        }

        /// <summary>
        /// Selects every positive-quantity batch in the clicked date column and highlights those
        /// cells. This click replaces the previous selection.
        /// </summary>
        private void dgvFinal_ColumnHeaderMouseClick(object sender, DataGridViewCellMouseEventArgs e)
        {
            // A header click replaces the whole selection rather than adding to it.
            dgvFinal.ClearSelection();
            _listSelect.Clear();
            string columnNameStr = dgvFinal.Columns[e.ColumnIndex].Name;
            // Only columns whose name parses as a date are arrival-date columns. Clicking any
            // other header just clears the selection.
            if (DateTime.TryParse(columnNameStr, out DateTime arrival) == true)
            {
                // The first default cell color and font are captured once into static fields and
                // used to undo highlighting. Every instance of this form shares them.
                if (defaultCellBackColor == null)
                {
                    // Taken from the current cell the first time only. Later resets reuse the same
                    // values.
                    defaultCellBackColor = defaultCellBackColor ?? dgvFinal.CurrentCell.Style.BackColor;
                    defaultCellFont = dgvFinal.CurrentCell.Style.Font;
                }

                // Every cell in every column is reset, so highlighting from an earlier header
                // click or double-click disappears.
                foreach (DataGridViewRow row in dgvFinal.Rows)
                {
                    foreach (DataGridViewCell item in row.Cells)
                    {
                        item.Style.BackColor = defaultCellBackColor.Value;
                        item.Style.Font = defaultCellFont;
                    }
                }

                foreach (DataGridViewRow row in dgvFinal.Rows)
                {
                    // Rows with no code or no value in the clicked date column are deselected, and
                    // the 合计 row is skipped.
                    if (row.Cells["编号"].Value != DBNull.Value && row.Cells[columnNameStr].Value != DBNull.Value)
                    {
                        string code = row.Cells["编号"].Value.ToString();
                        if (code == "合计")
                        {
                            continue;
                        }
                        // Only batches with the same code, exactly the same arrival date and a
                        // positive Quantity are selected.
                        var current = _list.Where(a => a.UserCode == code && a.ArrivalDate == arrival && a.Quantity > 0)
                            .ToList();
                        if (current != null && current.Count > 0)
                        {
                            current.ForEach(_listSelect.Add);
                            // Only cells that produced a selection are colored, enlarged and
                            // marked selected.
                            row.Cells[e.ColumnIndex].Style.BackColor = Color.LightGreen;
                            row.Cells[e.ColumnIndex].Style.Font = highlightFont;
                            row.Cells[e.ColumnIndex].Selected = true;
                        }
                    }
                    else
                    {
                        row.Cells[e.ColumnIndex].Selected = false;
                    }
                }
            }
            refreshUI();
        }

        /// <summary>
        /// In a date column, a double-click toggles that single cell's batches in the selection. In
        /// an order-quantity column it edits the order quantity.
        /// </summary>
        private void dgvFinal_CellDoubleClick(object sender, DataGridViewCellEventArgs e)
        {
            // The column is taken from CurrentCell rather than from the event arguments.
            var columnNameStr = dgvFinal.Columns[dgvFinal.CurrentCell.ColumnIndex].Name;
            if (DateTime.TryParse(columnNameStr, out DateTime arrival) == true)
            {
                if (defaultCellBackColor == null)
                {
                    defaultCellBackColor = defaultCellBackColor ?? dgvFinal.CurrentCell.Style.BackColor;
                    defaultCellFont = dgvFinal.CurrentCell.Style.Font;
                }
                DataGridViewRow currentRow = dgvFinal.CurrentRow;
                if (currentRow.Cells["编号"].Value != DBNull.Value && currentRow.Cells[columnNameStr].Value != DBNull.Value)
                {
                    string code = currentRow.Cells["编号"].Value.ToString();
                    if (code == "合计")
                    {
                        return;
                    }
                    // This uses the same matching rule as the header click: the same code, the
                    // exact arrival date and a positive Quantity.
                    var current = _list.Where(a => a.UserCode == code && a.ArrivalDate == arrival && a.Quantity > 0)
                        .ToList();
                    if (current != null && current.Count > 0)
                    {
                        // A second double-click on the same cell undoes the first. If any matching
                        // batch is already selected or the cell is green, all matching batches are
                        // removed and the style is reset; otherwise all of them are added.
                        var 是否全部选择 = _listSelect.Any(current.Contains) || dgvFinal.CurrentCell.Style.BackColor == Color.LightGreen;
                        dgvFinal.CurrentCell.Style.BackColor = 是否全部选择 ? defaultCellBackColor.Value : Color.LightGreen;
                        dgvFinal.CurrentCell.Style.Font = 是否全部选择 ? defaultCellFont : highlightFont;
                        if (是否全部选择)
                        {
                            current.ForEach(a => _listSelect.Remove(a));
                        }
                        else
                        {
                            current.ForEach(_listSelect.Add);
                        }
                        refreshUI();
                    }
                    else
                    {
                        // A cell with no matching batch is just deselected.
                        dgvFinal.CurrentCell.Selected = false;
                    }
                }
            }
            else if (columnNameStr.EndsWith("订货数") && DateTime.TryParse(columnNameStr.TrimEnd("订货数"), out DateTime arrivalOrder))
            {
                DataGridViewRow currentRow = dgvFinal.CurrentRow;
                // Unlike the date branch, the code cell is read here without a DBNull check.
                var code = currentRow.Cells["编号"].Value.ToString();
                var current = _list.Where(a => a.UserCode == code && a.ArrivalDate == arrivalOrder).ToList();
                if (current != null && current.Count > 0)
                {
                    // The prompt starts from the summed order quantity of every batch with this
                    // code and arrival date, with null counting as 0. Unlike the date columns,
                    // this includes batches whose Quantity is zero or negative.
                    var (Value, IsOk) = new InputDialog().ShowNumberInputDialog(current.Sum(a => a.OrderQuantity??0), "订货数", "请输入订货数");
                    if (IsOk)
                    {
                        // The grid cell is updated directly, so the pivot stays in step without
                        // being rebuilt.
                        dgvFinal.CurrentCell.Value = Value;
                        // The entered total goes on the first batch and the rest are zeroed, so
                        // the sum over the batches equals the input. For example, batches with 5,
                        // 3 and 2 show 10, and entering 12 stores 12, 0, 0.
                        current.First().OrderQuantity = Value;
                        foreach (var item in current.Skip(1))
                        {
                            item.OrderQuantity = 0;
                        }
                        // All matching batches are saved in one update, including the ones that
                        // were zeroed.
                        State.fsql.Update<ProductsInTransit>().SetSource(current).ExecuteAffrows();
                        refreshUI();
                    }
                }
                else
                {
                    dgvFinal.CurrentCell.Selected = false;
                }
            }
        }

        /// <summary>
        /// Deletes the selection built in pivot view. The button is visible only in that view.
        /// </summary>
        private void btn清理选中数据_Click(object sender, EventArgs e)
        {
            if (_listSelect.Count > 0)
            {
                // Deletes all selected batches and reloads; with nothing selected, nothing
                // happens.
                State.fsql.Delete<ProductsInTransit>().Where(_listSelect).ExecuteAffrows();
                _listSelect.Clear();
                getData();
                refreshUI();
            }
        }

        /// <summary>
        /// Reset and getData both depend on this checkbox: the order-quantity column in the list,
        /// and the order-quantity columns the pivot receives from 在途导出.
        /// </summary>
        private void checkBox显示订货数_CheckedChanged(object sender, EventArgs e)
        {
            Reset();
            getData();
        }


        /// <summary>
        /// Runs when the picker sends a product on this form's token. It inserts a new empty batch
        /// for that product and reloads the list.
        /// </summary>
        private void pr(ProductsNameOnly2 message)
        {
            try
            {
                // The form title is set to the name of the last product picked.
                this.Text = message.ProductName;
                // The new batch holds only the product, purchase price and supplier. Quantity and
                // dates are filled in by editing the row.
                var product = State.fsql.Select<ProductsLite>().Where(a => a.ProductID == message.ProductID).First(a => new { a.PricePurchase, CompanyName = a.Suppliers.CompanyName });
                State.fsql.Insert<ProductsInTransit>().AppendData(new ProductsInTransit
                {
                    ProductID = message.ProductID,
                    PricePurchase = (decimal?)product.PricePurchase,
                    SupplierName = product.CompanyName,
                }).ExecuteAffrows();
                getData();
                // Scrolls to the last row, where the new batch is expected to appear.
                dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
            }
            catch (Exception e)
            {
                MessageBox.Show(e.Message, "Error");
            }
        }

        /// <summary>
        /// Frees the designer components and the highlight font that this form owns.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            if (disposing)
            {
                // Only the instance highlight font is disposed here. The static default font is
                // shared and is left alone.
                highlightFont.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the controls and wires most events. dgv and dgvFinal both fill the same area, and
        /// isExport decides which of them is visible.
        /// </summary>
        private void InitializeComponent()
        {
            this.dgv = new System.Windows.Forms.DataGridView();
            this.flpToolbar = new System.Windows.Forms.FlowLayoutPanel();
            this.textBox查找 = new System.Windows.Forms.TextBox();
            this.btn全部 = new RoundButton();
            this.btn刷新 = new RoundButton();
            this.btn导入 = new RoundButton();
            this.btn添加商品 = new RoundButton();
            this.btn隐藏 = new RoundButton();
            this.btn删除 = new RoundButton();
            this.btn选择批次 = new RoundButton();
            this.btn清理选中数据 = new RoundButton();
            this.checkBox仅在途商品 = new System.Windows.Forms.CheckBox();
            this.checkBox过滤库存 = new System.Windows.Forms.CheckBox();
            this.numericUpDown库存 = new System.Windows.Forms.NumericUpDown();
            this.checkBox过期天数 = new System.Windows.Forms.CheckBox();
            this.numericUpDown到货天数 = new System.Windows.Forms.NumericUpDown();
            this.checkBox过滤隐藏 = new System.Windows.Forms.CheckBox();
            this.checkBox详细 = new System.Windows.Forms.CheckBox();
            this.flpOrder = new System.Windows.Forms.FlowLayoutPanel();
            this.btn切换 = new RoundButton();
            this.btn导出 = new RoundButton();
            this.label选定批次数量 = new System.Windows.Forms.Label();
            this.Val选定批次数量 = new System.Windows.Forms.NumericUpDown();
            this.label选定批次 = new System.Windows.Forms.Label();
            this.textBox选定批次 = new System.Windows.Forms.TextBox();
            this.btn清空选择 = new RoundButton();
            this.btn提交 = new RoundButton();
            this.groupBox导入 = new System.Windows.Forms.GroupBox();
            this.btn导入清空 = new RoundButton();
            this.btn导入模板 = new RoundButton();
            this.label导入说明 = new System.Windows.Forms.Label();
            this.btnExcel导入 = new RoundButton();
            this.btn导入粘贴 = new RoundButton();
            this.btn导入关闭 = new RoundButton();
            this.btn导入执行 = new RoundButton();
            this.dgv导入 = new System.Windows.Forms.DataGridView();
            this.dgvFinal = new System.Windows.Forms.DataGridView();
            this.checkBox显示订货数 = new System.Windows.Forms.CheckBox();

            ((System.ComponentModel.ISupportInitialize)(this.dgv)).BeginInit();
            this.flpToolbar.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDown库存)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDown到货天数)).BeginInit();
            this.flpOrder.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.Val选定批次数量)).BeginInit();
            this.groupBox导入.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv导入)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvFinal)).BeginInit();
            this.SuspendLayout();
            this.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv.Location = new System.Drawing.Point(0, 0);
            this.dgv.Name = "dgv";
            this.dgv.RowTemplate.Height = 23;
            this.dgv.Size = new System.Drawing.Size(982, 623);
            this.dgv.TabIndex = 1;
            this.dgv.CellDoubleClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.CellDblClick);
            this.dgv.CellEndEdit += new System.Windows.Forms.DataGridViewCellEventHandler(this.SaveData);
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.textBox查找);
            this.flpToolbar.Controls.Add(this.btn全部);
            this.flpToolbar.Controls.Add(this.btn刷新);
            this.flpToolbar.Controls.Add(this.btn导入);
            this.flpToolbar.Controls.Add(this.btn添加商品);
            this.flpToolbar.Controls.Add(this.btn隐藏);
            this.flpToolbar.Controls.Add(this.btn删除);
            this.flpToolbar.Controls.Add(this.btn选择批次);
            this.flpToolbar.Controls.Add(this.btn清理选中数据);
            this.flpToolbar.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.flpToolbar.Location = new System.Drawing.Point(0, 623);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(1131, 66);
            this.flpToolbar.TabIndex = 2;
            // 
            // textBox查找
            // 
            this.textBox查找.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.textBox查找.Location = new System.Drawing.Point(10, 20);
            this.textBox查找.Margin = new System.Windows.Forms.Padding(10);
            this.textBox查找.Name = "textBox查找";
            this.textBox查找.Size = new System.Drawing.Size(123, 26);
            this.textBox查找.TabIndex = 5;
            this.textBox查找.TextChanged += new System.EventHandler(this.textBox查找_TextChanged);
            // 
            // btn全部
            // 
            this.btn全部.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn全部.Location = new System.Drawing.Point(146, 13);
            this.btn全部.Name = "btn全部";
            this.btn全部.Size = new System.Drawing.Size(61, 41);
            this.btn全部.TabIndex = 9;
            this.btn全部.Text = "全部";
            this.btn全部.UseVisualStyleBackColor = true;
            this.btn全部.Click += new System.EventHandler(this.btn全部_Click);

            // 
            // btn刷新
            // 
            this.btn刷新.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn刷新.Location = new System.Drawing.Point(213, 13);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(61, 41);
            this.btn刷新.TabIndex = 9;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new System.EventHandler(this.btn刷新_Click);

            // 
            // btn导入
            // 
            this.btn导入.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn导入.Location = new System.Drawing.Point(280, 13);
            this.btn导入.Name = "btn导入";
            this.btn导入.Size = new System.Drawing.Size(61, 41);
            this.btn导入.TabIndex = 10;
            this.btn导入.Text = "导入";
            this.btn导入.UseVisualStyleBackColor = true;
            this.btn导入.Click += new System.EventHandler(this.btn导入_Click);

            // 
            // btn添加商品
            // 
            this.btn添加商品.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn添加商品.Location = new System.Drawing.Point(347, 13);
            this.btn添加商品.Name = "btn添加商品";
            this.btn添加商品.Size = new System.Drawing.Size(84, 41);
            this.btn添加商品.TabIndex = 2;
            this.btn添加商品.Text = "选择商品";
            this.btn添加商品.UseVisualStyleBackColor = true;
            this.btn添加商品.Click += new System.EventHandler(this.btn添加商品_Click);
            // 
            // btn隐藏
            // 
            this.btn隐藏.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn隐藏.Location = new System.Drawing.Point(437, 13);
            this.btn隐藏.Name = "btn隐藏";
            this.btn隐藏.Size = new System.Drawing.Size(58, 41);
            this.btn隐藏.TabIndex = 3;
            this.btn隐藏.Text = "隐藏";
            this.btn隐藏.UseVisualStyleBackColor = true;
            this.btn隐藏.Click += new System.EventHandler(this.btn隐藏_Click);

            // 
            // btn删除
            // 
            this.btn删除.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn删除.Location = new System.Drawing.Point(501, 13);
            this.btn删除.Name = "btn删除";
            this.btn删除.Size = new System.Drawing.Size(74, 41);
            this.btn删除.TabIndex = 11;
            this.btn删除.Text = "删除一行";
            this.btn删除.UseVisualStyleBackColor = true;
            this.btn删除.Click += new System.EventHandler(this.btn删除_Click);
            // 
            // btn选择批次
            // 
            this.btn选择批次.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn选择批次.Location = new System.Drawing.Point(581, 13);
            this.btn选择批次.Name = "btn选择批次";
            this.btn选择批次.Size = new System.Drawing.Size(76, 41);
            this.btn选择批次.TabIndex = 4;
            this.btn选择批次.Text = "选择批次";
            this.btn选择批次.UseVisualStyleBackColor = true;
            this.btn选择批次.Click += new System.EventHandler(this.btn选择批次_Click);

            // 
            // btn清理选中数据
            // 
            this.btn清理选中数据.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.btn清理选中数据.Location = new System.Drawing.Point(663, 13);
            this.btn清理选中数据.Name = "btn清理选中数据";
            this.btn清理选中数据.Size = new System.Drawing.Size(97, 41);
            this.btn清理选中数据.TabIndex = 11;
            this.btn清理选中数据.Text = "清理选中数据";
            this.btn清理选中数据.UseVisualStyleBackColor = true;
            this.btn清理选中数据.Click += new System.EventHandler(this.btn清理选中数据_Click);
            // 
            // checkBox仅在途商品
            // 
            this.checkBox仅在途商品.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.checkBox仅在途商品.AutoSize = true;
            this.checkBox仅在途商品.Checked = true;
            this.checkBox仅在途商品.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox仅在途商品.Location = new System.Drawing.Point(15, 396);
            this.checkBox仅在途商品.Margin = new System.Windows.Forms.Padding(5, 20, 5, 5);
            this.checkBox仅在途商品.Name = "checkBox仅在途商品";
            this.checkBox仅在途商品.Size = new System.Drawing.Size(84, 16);
            this.checkBox仅在途商品.TabIndex = 11;
            this.checkBox仅在途商品.Text = "仅在途商品";
            this.checkBox仅在途商品.UseVisualStyleBackColor = true;
            this.checkBox仅在途商品.CheckedChanged += new System.EventHandler(this.checkBox仅在途商品_CheckedChanged);

            // 
            // checkBox过滤库存
            // 
            this.checkBox过滤库存.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.checkBox过滤库存.AutoSize = true;
            this.checkBox过滤库存.Location = new System.Drawing.Point(15, 474);
            this.checkBox过滤库存.Margin = new System.Windows.Forms.Padding(5);
            this.checkBox过滤库存.Name = "checkBox过滤库存";
            this.checkBox过滤库存.Size = new System.Drawing.Size(78, 16);
            this.checkBox过滤库存.TabIndex = 2;
            this.checkBox过滤库存.Text = "过滤库存>";
            this.checkBox过滤库存.UseVisualStyleBackColor = true;
            this.checkBox过滤库存.CheckedChanged += new System.EventHandler(this.apply_Changed);
            // 
            // numericUpDown库存
            // 
            this.numericUpDown库存.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.numericUpDown库存.Location = new System.Drawing.Point(15, 498);
            this.numericUpDown库存.Margin = new System.Windows.Forms.Padding(5, 3, 5, 5);
            this.numericUpDown库存.Maximum = new decimal(new int[] {
            100000000,
            0,
            0,
            0});
            this.numericUpDown库存.Minimum = new decimal(new int[] {
            100000000,
            0,
            0,
            -2147483648});
            this.numericUpDown库存.Name = "numericUpDown库存";
            this.numericUpDown库存.Size = new System.Drawing.Size(84, 21);
            this.numericUpDown库存.TabIndex = 3;
            this.numericUpDown库存.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            this.numericUpDown库存.ValueChanged += new System.EventHandler(this.numericUpDown库存_ValueChanged);
            // 
            // checkBox过期天数
            // 
            this.checkBox过期天数.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.checkBox过期天数.AutoSize = true;
            this.checkBox过期天数.Location = new System.Drawing.Point(15, 529);
            this.checkBox过期天数.Margin = new System.Windows.Forms.Padding(5);
            this.checkBox过期天数.Name = "checkBox过期天数";
            this.checkBox过期天数.Size = new System.Drawing.Size(78, 16);
            this.checkBox过期天数.TabIndex = 2;
            this.checkBox过期天数.Text = "到货天数<";
            this.checkBox过期天数.UseVisualStyleBackColor = true;
            this.checkBox过期天数.CheckedChanged += new System.EventHandler(this.apply_Changed);
            // 
            // numericUpDown到货天数
            // 
            this.numericUpDown到货天数.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.numericUpDown到货天数.Location = new System.Drawing.Point(15, 553);
            this.numericUpDown到货天数.Margin = new System.Windows.Forms.Padding(5, 3, 5, 5);
            this.numericUpDown到货天数.Maximum = new decimal(new int[] {
            100000000,
            0,
            0,
            0});
            this.numericUpDown到货天数.Minimum = new decimal(new int[] {
            100000000,
            0,
            0,
            -2147483648});
            this.numericUpDown到货天数.Name = "numericUpDown到货天数";
            this.numericUpDown到货天数.Size = new System.Drawing.Size(84, 21);
            this.numericUpDown到货天数.TabIndex = 3;
            this.numericUpDown到货天数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            this.numericUpDown到货天数.Value = new decimal(new int[] {
            5,
            0,
            0,
            0});
            this.numericUpDown到货天数.ValueChanged += new System.EventHandler(this.numericUpDown过期天数_ValueChanged);
            // 
            // checkBox过滤隐藏
            // 
            this.checkBox过滤隐藏.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.checkBox过滤隐藏.AutoSize = true;
            this.checkBox过滤隐藏.Checked = true;
            this.checkBox过滤隐藏.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox过滤隐藏.Location = new System.Drawing.Point(15, 422);
            this.checkBox过滤隐藏.Margin = new System.Windows.Forms.Padding(5);
            this.checkBox过滤隐藏.Name = "checkBox过滤隐藏";
            this.checkBox过滤隐藏.Size = new System.Drawing.Size(72, 16);
            this.checkBox过滤隐藏.TabIndex = 2;
            this.checkBox过滤隐藏.Text = "过滤隐藏";
            this.checkBox过滤隐藏.UseVisualStyleBackColor = true;
            this.checkBox过滤隐藏.CheckedChanged += new System.EventHandler(this.apply_Changed);
            // 
            // checkBox详细
            // 
            this.checkBox详细.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.checkBox详细.AutoSize = true;
            this.checkBox详细.Location = new System.Drawing.Point(15, 448);
            this.checkBox详细.Margin = new System.Windows.Forms.Padding(5);
            this.checkBox详细.Name = "checkBox详细";
            this.checkBox详细.Size = new System.Drawing.Size(48, 16);
            this.checkBox详细.TabIndex = 2;
            this.checkBox详细.Text = "详细";
            this.checkBox详细.UseVisualStyleBackColor = true;
            this.checkBox详细.CheckedChanged += new System.EventHandler(this.apply_Changed);
            // 
            // flpOrder
            // 
            this.flpOrder.Controls.Add(this.btn切换);
            this.flpOrder.Controls.Add(this.btn导出);
            this.flpOrder.Controls.Add(this.label选定批次数量);
            this.flpOrder.Controls.Add(this.Val选定批次数量);
            this.flpOrder.Controls.Add(this.label选定批次);
            this.flpOrder.Controls.Add(this.textBox选定批次);
            this.flpOrder.Controls.Add(this.btn清空选择);
            this.flpOrder.Controls.Add(this.btn提交);
            this.flpOrder.Controls.Add(this.checkBox仅在途商品);
            this.flpOrder.Controls.Add(this.checkBox过滤隐藏);
            this.flpOrder.Controls.Add(this.checkBox详细);
            this.flpOrder.Controls.Add(this.checkBox过滤库存);
            this.flpOrder.Controls.Add(this.numericUpDown库存);
            this.flpOrder.Controls.Add(this.checkBox过期天数);
            this.flpOrder.Controls.Add(this.numericUpDown到货天数);
            this.flpOrder.Controls.Add(this.checkBox显示订货数);
            this.flpOrder.Dock = System.Windows.Forms.DockStyle.Right;
            this.flpOrder.Location = new System.Drawing.Point(982, 0);
            this.flpOrder.Name = "flpOrder";
            this.flpOrder.Padding = new System.Windows.Forms.Padding(10);
            this.flpOrder.Size = new System.Drawing.Size(149, 623);
            this.flpOrder.TabIndex = 3;
            // 
            // btn切换
            // 
            this.btn切换.Location = new System.Drawing.Point(13, 13);
            this.btn切换.Name = "btn切换";
            this.btn切换.Size = new System.Drawing.Size(120, 33);
            this.btn切换.TabIndex = 13;
            this.btn切换.Text = "视图切换";
            this.btn切换.UseVisualStyleBackColor = true;
            this.btn切换.Click += new System.EventHandler(this.btn切换_Click);
            // 
            // btn导出
            // 
            this.btn导出.Location = new System.Drawing.Point(13, 52);
            this.btn导出.Name = "btn导出";
            this.btn导出.Size = new System.Drawing.Size(120, 41);
            this.btn导出.TabIndex = 12;
            this.btn导出.Text = "导出Excel";
            this.btn导出.UseVisualStyleBackColor = true;
            this.btn导出.Click += new System.EventHandler(this.btn导出_Click);
            // 
            // label选定批次数量
            // 
            this.label选定批次数量.Location = new System.Drawing.Point(13, 96);
            this.label选定批次数量.Name = "label选定批次数量";
            this.label选定批次数量.Size = new System.Drawing.Size(120, 23);
            this.label选定批次数量.TabIndex = 0;
            this.label选定批次数量.Text = "选定批次数量";
            this.label选定批次数量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Val选定批次数量
            // 
            this.Val选定批次数量.Location = new System.Drawing.Point(13, 122);
            this.Val选定批次数量.Name = "Val选定批次数量";
            this.Val选定批次数量.Maximum = new decimal(new int[] {
            int.MaxValue,
            0,
            0,
            0});
            this.Val选定批次数量.Minimum = new decimal(new int[] {
            int.MaxValue,
            0,
            0,
            -2147483648});
            this.Val选定批次数量.ReadOnly = true;
            this.Val选定批次数量.Size = new System.Drawing.Size(120, 21);
            this.Val选定批次数量.TabIndex = 1;
            // 
            // label选定批次
            // 
            this.label选定批次.Location = new System.Drawing.Point(13, 146);
            this.label选定批次.Name = "label选定批次";
            this.label选定批次.Size = new System.Drawing.Size(120, 23);
            this.label选定批次.TabIndex = 0;
            this.label选定批次.Text = "选定批次数量";
            this.label选定批次.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // textBox选定批次
            // 
            this.textBox选定批次.Location = new System.Drawing.Point(13, 172);
            this.textBox选定批次.Multiline = true;
            this.textBox选定批次.Name = "textBox选定批次";
            this.textBox选定批次.ReadOnly = true;
            this.textBox选定批次.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal;
            this.textBox选定批次.Size = new System.Drawing.Size(120, 117);
            this.textBox选定批次.TabIndex = 2;
            // 
            // btn清空选择
            // 
            this.btn清空选择.ForeColor = System.Drawing.Color.OrangeRed;
            this.btn清空选择.Location = new System.Drawing.Point(13, 295);
            this.btn清空选择.Name = "btn清空选择";
            this.btn清空选择.Size = new System.Drawing.Size(120, 31);
            this.btn清空选择.TabIndex = 5;
            this.btn清空选择.Text = "清空选择";
            this.btn清空选择.UseVisualStyleBackColor = true;
            this.btn清空选择.Click += new System.EventHandler(this.btn清空选择_Click);
            // 
            // btn提交
            // 
            this.btn提交.Location = new System.Drawing.Point(13, 332);
            this.btn提交.Name = "btn提交";
            this.btn提交.Size = new System.Drawing.Size(120, 41);
            this.btn提交.TabIndex = 11;
            this.btn提交.Text = "生成进货单";
            this.btn提交.UseVisualStyleBackColor = true;
            this.btn提交.Click += new System.EventHandler(this.btn提交_Click);
            // 
            // groupBox导入
            // 
            this.groupBox导入.BackColor = System.Drawing.Color.SeaShell;
            this.groupBox导入.Controls.Add(this.btn导入清空);
            this.groupBox导入.Controls.Add(this.btn导入模板);
            this.groupBox导入.Controls.Add(this.label导入说明);
            this.groupBox导入.Controls.Add(this.btnExcel导入);
            this.groupBox导入.Controls.Add(this.btn导入粘贴);
            this.groupBox导入.Controls.Add(this.btn导入关闭);
            this.groupBox导入.Controls.Add(this.btn导入执行);
            this.groupBox导入.Controls.Add(this.dgv导入);
            this.groupBox导入.Location = new System.Drawing.Point(52, 30);
            this.groupBox导入.Name = "groupBox导入";
            this.groupBox导入.Padding = new System.Windows.Forms.Padding(5);
            this.groupBox导入.Size = new System.Drawing.Size(682, 391);
            this.groupBox导入.TabIndex = 4;
            this.groupBox导入.TabStop = false;
            this.groupBox导入.Text = "导入";
            this.groupBox导入.Visible = false;

            this.btn导入清空.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.btn导入清空.Location = new System.Drawing.Point(589, 286);
            this.btn导入清空.Name = "btn导入清空";
            this.btn导入清空.Size = new System.Drawing.Size(85, 41);
            this.btn导入清空.TabIndex = 17;
            this.btn导入清空.Text = "清空";
            this.btn导入清空.UseVisualStyleBackColor = true;
            this.btn导入清空.Click += new System.EventHandler(this.btn导入清空_Click);
            // 
            // btn导入模板
            // 
            this.btn导入模板.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.btn导入模板.Location = new System.Drawing.Point(589, 68);
            this.btn导入模板.Name = "btn导入模板";
            this.btn导入模板.Size = new System.Drawing.Size(85, 29);
            this.btn导入模板.TabIndex = 16;
            this.btn导入模板.Text = "Excel模板";
            this.btn导入模板.UseVisualStyleBackColor = true;
            this.btn导入模板.Click += new System.EventHandler(this.btn导入模板_Click);
            // 
            // label导入说明
            // 
            this.label导入说明.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.label导入说明.Location = new System.Drawing.Point(594, 205);
            this.label导入说明.Name = "label导入说明";
            this.label导入说明.Size = new System.Drawing.Size(77, 75);
            this.label导入说明.TabIndex = 15;
            this.label导入说明.Text = "Excel说明:\r\n\r\nA 货号\r\nB 数量\r\nC 日期";
            // 
            // btnExcel导入
            // 
            this.btnExcel导入.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.btnExcel导入.Location = new System.Drawing.Point(589, 22);
            this.btnExcel导入.Name = "btnExcel导入";
            this.btnExcel导入.Size = new System.Drawing.Size(85, 41);
            this.btnExcel导入.TabIndex = 14;
            this.btnExcel导入.Text = "Excel导入";
            this.btnExcel导入.UseVisualStyleBackColor = true;
            this.btnExcel导入.Click += new System.EventHandler(this.btnExcel导入_Click);
            // 
            // btn导入粘贴
            // 
            this.btn导入粘贴.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.btn导入粘贴.Location = new System.Drawing.Point(589, 103);
            this.btn导入粘贴.Name = "btn导入粘贴";
            this.btn导入粘贴.Size = new System.Drawing.Size(85, 41);
            this.btn导入粘贴.TabIndex = 13;
            this.btn导入粘贴.Text = "粘贴";
            this.btn导入粘贴.UseVisualStyleBackColor = true;
            this.btn导入粘贴.Click += new System.EventHandler(this.btn导入粘贴_Click);
            // 
            // btn导入关闭
            // 
            this.btn导入关闭.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.btn导入关闭.Location = new System.Drawing.Point(589, 333);
            this.btn导入关闭.Name = "btn导入关闭";
            this.btn导入关闭.Size = new System.Drawing.Size(85, 41);
            this.btn导入关闭.TabIndex = 12;
            this.btn导入关闭.Text = "关闭";
            this.btn导入关闭.UseVisualStyleBackColor = true;
            this.btn导入关闭.Click += new System.EventHandler(this.btn导入关闭_Click);
            // 
            // btn导入执行
            // 
            this.btn导入执行.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.btn导入执行.Enabled = false;
            this.btn导入执行.Location = new System.Drawing.Point(589, 150);
            this.btn导入执行.Name = "btn导入执行";
            this.btn导入执行.Size = new System.Drawing.Size(85, 41);
            this.btn导入执行.TabIndex = 11;
            this.btn导入执行.Text = "执行";
            this.btn导入执行.UseVisualStyleBackColor = true;
            this.btn导入执行.Click += new System.EventHandler(this.btn导入执行_Click);
            // 
            // dgv导入
            // 
            this.dgv导入.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                        | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.dgv导入.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgv导入.Location = new System.Drawing.Point(18, 22);
            this.dgv导入.Name = "dgv导入";
            this.dgv导入.RowTemplate.Height = 23;
            this.dgv导入.Size = new System.Drawing.Size(565, 352);
            this.dgv导入.TabIndex = 2;
            this.dgv导入.CellDoubleClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgv导入_CellDoubleClick);
            // 
            // dgvFinal
            // 
            this.dgvFinal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvFinal.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgvFinal.Location = new System.Drawing.Point(0, 0);
            this.dgvFinal.Name = "dgvFinal";
            this.dgvFinal.RowTemplate.Height = 23;
            this.dgvFinal.Size = new System.Drawing.Size(982, 623);
            this.dgvFinal.TabIndex = 5;
            // 
            // checkBox显示订货数
            // 
            this.checkBox显示订货数.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.checkBox显示订货数.AutoSize = true;
            this.checkBox显示订货数.Location = new System.Drawing.Point(15, 584);
            this.checkBox显示订货数.Margin = new System.Windows.Forms.Padding(5);
            this.checkBox显示订货数.Name = "checkBox显示订货数";
            this.checkBox显示订货数.Size = new System.Drawing.Size(84, 16);
            this.checkBox显示订货数.TabIndex = 14;
            this.checkBox显示订货数.Text = "显示订货数";
            this.checkBox显示订货数.UseVisualStyleBackColor = true;
            this.checkBox显示订货数.CheckedChanged += new System.EventHandler(this.checkBox显示订货数_CheckedChanged);
            // 
            // Form商品在途管理
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1131, 689);
            this.Controls.Add(this.groupBox导入);
            this.Controls.Add(this.dgv);
            this.Controls.Add(this.dgvFinal);
            this.Controls.Add(this.flpOrder);
            this.Controls.Add(this.flpToolbar);
            this.Name = "Form商品在途管理";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "商品在途管理   [点击列头全选,双击单元格切换选择]";
            this.Activated += new System.EventHandler(this.Form_Activated);
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
            this.Load += new System.EventHandler(this.Form商品在途管理_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgv)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.flpToolbar.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDown库存)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDown到货天数)).EndInit();
            this.flpOrder.ResumeLayout(false);
            this.flpOrder.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.Val选定批次数量)).EndInit();
            this.groupBox导入.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv导入)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgvFinal)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
