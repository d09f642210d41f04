using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Windows.Forms;
using System.Threading.Tasks;
using GalaSoft.MvvmLight.Messaging;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using static DORVOLIO.Services.ServiceCollectionExtension;

namespace DORVOLIO.Winforms
{
    public partial class Form商品批次管理 : FormBase, ITransientDependency
    {
        /// <summary>
        /// 选择商品
        /// </summary>
        private Form选择商品? Form选择商品;

        private DateTime? _timeStamp;

        /// <summary>
        /// Gets or sets the PID.
        /// </summary>
        /// <value>The PID.</value>
        public int? PID { get; set; }

        public int Qty { get; set; }

        /// <summary>
        /// The data list.
        /// </summary>
        private List<ProductBatch> _list = [];

        /// <summary>
        /// The select list.
        /// </summary>
        private List<ProductBatch> _listSelect = [];

        /// <summary>
        /// The is busy.
        /// </summary>
        private bool _isBusy = false;

        /// <summary>
        /// Initializes a new instance of the <see cref="Form商品批次管理"/> class.
        /// </summary>
        /// <param name="state">The state.</param>
        /// <param name="reportService">The report service.</param>
        public Form商品批次管理(SessionState? state, ReportService reportService) : base(state, reportService)
        {
            InitializeComponent();
            MessageID = Guid.NewGuid();
            // The token carries this instance's MessageID, which is also handed to the picker, so
            // a pick reaches only this form.
            Messenger.Default.Register<ProductsNameOnly2>(this, $"Messenger选择商品{MessageID}", 选择商品);
        }

        /// <summary>
        /// Handles the Closing event of the Form control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="FormClosingEventArgs"/> instance containing the event data.</param>
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Unregistering stops the messenger from calling into a closed form.
            Messenger.Default.Unregister(this);
        }

        /// <summary>
        /// Handles the Load event of the 商品批次管理 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void Form商品批次管理_Load(object sender, EventArgs e)
        {
            Reset();
            dgv.DGV点击排序(DataGridViewColumnSortMode.Programmatic);
            dgv.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
            {
                dgv.DataSource = ReportService.CustomSort(columnBindingName, sortMode == "asc", _list);
            });
            IsFirstLoad = false;
          
            // The mode check runs 500 ms after Load on the UI thread, so a PID set in that window
            // selects the order mode. In that mode nothing is loaded here; LoadFromPID loads the
            // data.
            Task.Run(async () =>
            {
                await Task.Delay(500);
                this.Invoke(() =>
                {
                    if (!PID.HasValue)
                    {
                        getData();
                        dgv.SelectionMode = DataGridViewSelectionMode.CellSelect;
                    }
                    else
                    {
                        btn添加商品.Text = "添加批次";
                        flpOrder.Visible = Qty > 0;
                        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
                    }
                });
            });

        }

        /// <summary>
        /// Reset the specified dgv with default properties.
        /// </summary>
        private void Reset()
        {
            // A null entry leaves that column out. Hide is dropped only when detail is off and
            // hidden rows are filtered out.
            dgv.GenDgvEdit(null,
                        [
                            "BatchCode",
                            "ExpiryDays|50",
                            "BarCode",
                            "ProductName|120",
                            "Quantity|60",
                            "SupplierName",
                            "Remark",
                            checkBox详细.Checked?"AddDate":null,
                            "ExpiryDate",
                            checkBox详细.Checked?"LastDate":null,
                            !(!checkBox详细.Checked&&checkBox过滤隐藏.Checked)?"Hide|40":null,
                            "ModifyDate"
                        ],
                        [
                            checkBox详细.Checked?"PricePurchase|60":null
                        ]
                        , datasource: _list,
                        defaultCellStyle: null,
                        columnHeaderHorizontalAlignment: null,
                        columnHeaderBackColor: null,
                        selectionMode: PID.HasValue ? DataGridViewSelectionMode.FullRowSelect : DataGridViewSelectionMode.CellSelect,
                        readOnlyButtonColumn: false,
                        readOnlyNumberColumn: false,
                        isFirstLoad: IsFirstLoad
                        );
            // This must run after GenDgvEdit, which rebuilds the columns. Stock is never edited in
            // the grid.
            dgv.Columns[nameof(ProductBatch.Quantity)]!.ReadOnly = true;
        }

        /// <summary>
        /// Loads the specified pid.
        /// </summary>
        /// <param name="pid">The PID.</param>
        /// <param name="qty">The qty.</param>
        public void LoadFromPID(int? pid = default, int? qty = default)
        {
            // The selection is emptied before refreshUI so the totals restart at zero. A null
            // argument keeps the previous PID or Qty.
            _listSelect = [];
            PID = pid ?? PID;
            Qty = qty ?? Qty;
            Val订单数量.Value = Qty;
            WindowState = FormWindowState.Normal;
            refreshUI();
            getData();
        }

        /// <summary>
        /// Gets the data.
        /// </summary>
        private void getData()
        {
            try
            {
                var val = (int)numericUpDown过期天数.Value;

                // With no product set, 0 is passed as the product id.
                _list = ReportService.批次查询(textBox查找.Text, PID ?? 0, checkBox过期天数.Checked, val, checkBox过滤隐藏.Checked, checkBox过滤库存.Checked, numericUpDown库存.Value);

                dgv.DataSource = _list;
            }
            catch (Exception e)
            {
                MessageBox.Show(e.Message, "Error");
            }
        }

        /// <summary>
        /// Handles the Click event of the btn添加商品 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn添加商品_Click(object? sender, EventArgs e)
        {
            if (PID == null)
            {
                if (Form选择商品 == null || Form选择商品.IsDisposed)
                {
                    Form选择商品 = new Form选择商品(State, ReportService, MessageID);
                }
                // This form starts TopMost, which is turned off here so the picker can appear
                // above it.
                TopMost = false;
                Form选择商品.Show();
            }
            else
            {
                // With a product set, an empty batch row is inserted for it instead of opening the
                // picker.
                State.fsql.Insert(new ProductBatch()
                {
                    ProductID = PID,
                }).ExecuteAffrows();
                getData();

                if (dgv.RowCount > 0)
                {
                    dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
                }
            }

        }

        /// <summary>
        /// Handles the Click event of the btn删除 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn删除_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            if (dgv.CurrentRow.DataBoundItem is not ProductBatch result) return;
            // Hiding is a soft delete: the whole row is saved with Hide set.
            result.Hide = true;
            State.fsql.Update<ProductBatch>().SetSource(result).ExecuteAffrows();
            getData();
        }

        /// <summary>
        /// Handles the Click event of the btn选择批次 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn选择批次_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            if (!PID.HasValue) return;
            if (dgv.CurrentRow.DataBoundItem is not ProductBatch result) return;

            // A zero Qty means a single-batch pick. The batch is sent on its own token and never
            // enters _listSelect.
            if (Qty == 0)
            {
                Messenger.Default.Send(result, "Messenger进货选择商品批次");
                WindowState = FormWindowState.Minimized;
                return;
            }
            // Duplicates are matched by BatchCode, not by reference, so a trimmed clone still
            // blocks re-picking its batch.
            if (_listSelect.Select(a => a.BatchCode).ToList().Contains(result.BatchCode))
            {
                MessageBox.Show("已经选择");
                return;
            }
            // A batch with zero or negative stock is added only when forced submit is checked. Its
            // quantity then lowers the selected total.
            if (result.Quantity <= 0)
            {
                MessageBox.Show("库存不足");
                if (checkBox库存不足也可提交.Checked)
                {
                    _listSelect.Add(result);                   
                }

            }
            else if (result.Quantity < Val订单数量.Value - Val选定批次数量.Value)
            {
                MessageBox.Show($"库存[{result.Quantity}]不满足订单数量[{Qty:N0}],需要继续选择批次");
                _listSelect.Add(result);
            }
            else if (result.Quantity >= Val订单数量.Value - Val选定批次数量.Value)
            {
                // The clone is trimmed to the remaining amount, so the selection sums exactly to
                // the order and the grid row keeps its stock. For example, with an order of 100,
                // 80 already selected and a batch of 50, the clone carries 20.
                var clone = result.Clone();
                clone.Quantity = (int)(Val订单数量.Value - Val选定批次数量.Value);
                _listSelect.Add(clone);
                // Submit recalculates the total itself, so the clone counts before the equality
                // check.
                btn提交_Click(sender, e);
            }
            refreshUI();
        }

        private void refreshUI()
        {
            flpOrder.Visible = Qty > 0;
            // The totals and the summary text are rebuilt from scratch on every call.
            Val选定批次数量.Value = 0;
            textBox选定批次.Text = "";
            foreach (var item in _listSelect)
            {
                Val选定批次数量.Value += item.Quantity;
                textBox选定批次.Text += $"{item.BatchCode} x {item.Quantity},\r\n";
            }
        }

        /// <summary>
        /// Handles the Click event of the btn提交 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn提交_Click(object sender, EventArgs e)
        {
            refreshUI();
            if (_listSelect.Count == 0)
            {
                MessageBox.Show("请选择批次");
                return;
            }
            // The selected total must equal the order exactly unless forced submit is checked.
            if (Val选定批次数量.Value!=Val订单数量.Value)
            {
                if (checkBox库存不足也可提交.Checked)
                {
                    MessageBox.Show("数量不足,但是选择了强制提交.");
                }
                else
                {
                    MessageBox.Show("数量不足");
                    return;
                }
            }
            Messenger.Default.Send(_listSelect, "Messenger选择商品批次");
            WindowState = FormWindowState.Minimized;
            // A new list is assigned rather than cleared, so the list just sent to the ordering
            // screen keeps its entries.
            _listSelect = [];
            // After a submit Qty is 0, so later picks act as single-batch picks until LoadFromPID
            // runs again.
            Qty = 0;
            Val订单数量.Value = 0;
            refreshUI();
        }

        /// <summary>
        /// Handles the Click event of the btn清空选择 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn清空选择_Click(object sender, EventArgs e)
        {
            _listSelect.Clear();
            refreshUI();
        }

        /// <summary>
        /// Handles the TextChanged event of the textBox查找 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void textBox查找_TextChanged(object? sender, EventArgs e)
        {
            _timeStamp = _timeStamp ?? DateTime.Now;
            // This skips a reload if one is already running in this call chain.
            if (_isBusy)
            {
                return;
            }
            _isBusy = true;
            getData();
            _isBusy = false;
        }

        /// <summary>
        /// Saves the data.
        /// </summary>
        /// <param name="sender">The sender.</param>
        /// <param name="e">The <see cref="DataGridViewCellEventArgs"/> instance containing the event data.</param>
        private void SaveData(object sender, DataGridViewCellEventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            if (dgv.CurrentRow.DataBoundItem is not ProductBatch result) return;
            // Every finished cell edit saves the whole row with a fresh ModifyDate.
            result.ModifyDate = DateTime.Now;
            State.fsql.Update<ProductBatch>().SetSource(result).ExecuteAffrows();
            // Only an ExpiryDays edit reloads, since the row may no longer match the expiry
            // filter.
            if (e.ColumnIndex == dgv.Columns[nameof(result.ExpiryDays)]!.Index)
            {
                getData();
            }
        }

        /// <summary>
        /// Handles the Click event of the btn全部 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn全部_Click(object sender, EventArgs e)
        {
            // PID is cleared before Reset because Reset picks the selection mode from PID.
            PID = null;
            Reset();
            getData();
        }

        /// <summary>
        /// Handles the Click event of the btn刷新 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void btn刷新_Click(object? sender, EventArgs e)
        {
            getData();
        }

        /// <summary>
        /// Handles the Activated event of the Form control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void Form_Activated(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Handles the Changed event of the apply control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void apply_Changed(object sender, EventArgs e)
        {
            // The detail and hidden-row checkboxes change the column set, so the columns are
            // rebuilt before reloading.
            Reset();
            getData();
        }


        /// <summary>
        /// Handles the DoubleClick event of the CellDblClick control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="DataGridViewCellEventArgs"/> instance containing the event data.</param>
        private void CellDblClick(object sender, DataGridViewCellEventArgs e)
        {
            // A double-click acts the same as the select button.
            btn选择批次_Click(sender, e);
        }

        /// <summary>
        /// Handles the ValueChanged event of the numericUpDown过期天数 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void numericUpDown过期天数_ValueChanged(object sender, EventArgs e)
        {
            getData();
        }

        /// <summary>
        /// Handles the ValueChanged event of the numericUpDown库存 control.
        /// </summary>
        /// <param name="sender">The source of the event.</param>
        /// <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
        private void numericUpDown库存_ValueChanged(object sender, EventArgs e)
        {
            getData();
        }

        /// <summary>
        /// Adds a batch for the product chosen in the product picker.
        /// </summary>
        /// <param name="message">The chosen product.</param>
        private void 选择商品(ProductsNameOnly2 message)
        {
            try
            {
                Text = message.ProductName;
                var product = State.fsql.Select<ProductsLite>()
                    .Where(a => a.ProductID == message.ProductID)
                    .First(a => new { a.PricePurchase, a.Suppliers.CompanyName });
                // The new batch copies the product's purchase price and supplier name.
                State.fsql.Insert(new ProductBatch()
                {
                    ProductID = message.ProductID,
                    PricePurchase = product.PricePurchase,
                    SupplierName = product.CompanyName,
                }).ExecuteAffrows();
                getData();
                if (dgv.RowCount > 0)
                {
                    dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
                }
            }
            catch (Exception e)
            {
                MessageBox.Show(e.Message, "Error");
            }
        }
    }
}
