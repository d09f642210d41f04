/*
 * Manages product groups in a master/detail pair of grids: the left grid lists ProductGroup rows,
 * and picking one sets SelectItem and loads that group's details into the right grid through
 * getData. Products are added through a separate picker form, which sends its choice back over the
 * MVVM Light messenger on a channel keyed by this form's MessageID. Most handlers read SelectItem,
 * so they act on whichever group was last picked. The IsFirstLoad and NoEvent flags stop selection
 * handling while the group grid is being built or a new group is being added. The details can also
 * be counted by barcode and sent out as a sales-order request.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using GalaSoft.MvvmLight.Messaging;
using Rookie.Component;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Linq.Expressions;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class Form商品组合 : FormBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        public Form商品组合(SessionState state, ReportService reportService, ImportExportsService importExportsService, AppSettingDataService appSettingDataService) : base(state, reportService, importExportsService, null, null, null, appSettingDataService, null)
        {
            InitializeComponent();
            // A fresh Guid per instance makes the channel name unique; the same MessageID is
            // handed to the picker in btn添加商品_Click, so a picker only talks to the form that
            // opened it.
            MessageID = Guid.NewGuid();
            Messenger.Default.Register<DORVOLIO.Models.Dto.ProductsNameOnly2>(this, "Messenger选择商品" + MessageID.ToString(), delegate (DORVOLIO.Models.Dto.ProductsNameOnly2 message)
            {
                try
                {
                    // A detail row needs a GroupID, so nothing can be added until a group has been
                    // picked in the left grid.
                    if (SelectItem == null)
                    {
                        MessageBox.Show("请选择组合");
                        Activate();
                        return;
                    }
                    this.Text = message.ProductName;
                    // Looks for the same product already in the selected group; for example,
                    // adding product 7 twice to group 3 finds the first row and stops with a
                    // message instead of inserting again.
                    var hava = State.fsql.Select<ProductGroupDetails>().Where(a => a.ProductID == message.ProductID && a.GroupID == SelectItem.ID).Any();
                    if (hava)
                    {
                        MessageBox.Show("已经存在");
                        return;
                    }
                    State.fsql.Insert(new ProductGroupDetails
                    {
                        ProductID = message.ProductID,
                        GroupID = SelectItem.ID
                    }).ExecuteAffrows();
                    // Reloads the detail grid so the newly inserted row shows, then scrolls to the
                    // last row.
                    getData();
                    dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
                    FormExtensions.ToastSuccess(this, "添加" + this.Text + "成功", AlertDuration.Short);
                }
                catch (Exception exception)
                {
                    MessageBox.Show(exception.Message, "Error");
                }
            });
        }

        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Drops every messenger registration held by this form, so messages sent after closing
            // do not run the handler against a disposed form.
            Messenger.Default.Unregister(this);
        }

        private decimal Lasettotal { get; set; }

        private void Form商品组合_Load(object sender, EventArgs e)
        {
            // Loads all groups with their details and binds them to the left grid via
            // MainItemList. IsFirstLoad is passed to the grid setup before 绑定 clears it.
            dgv.DataGridView2(true, DataGridViewSelectionMode.FullRowSelect);
            this.TransFrom(true, true, true, false);
            var groups = State.fsql.Select<ProductGroup>().IncludeMany(a => a.Details).ToList();
            MainItemList.Clear();
            groups.ForEach(MainItemList.Add);
            dgvMain.GenDgvEdit(new string[] { "ID" }, null, null, null, 2, null, null, null, "", DataGridViewAutoSizeColumnsMode.Fill, null, 1d, null, null, 0, false, null, null, DataGridViewSelectionMode.CellSelect, false, false, IsFirstLoad, MainItemList, true, false, false, null);
            // A single click on a group row goes through the same handler as a double click on the
            // detail grid, so one click selects a group.
            dgvMain.CellClick += CellDblClick;
            dgvMain.CellEndEdit += SaveDataOrder;
            绑定();
        }

        private void 绑定()
        {
            IsFirstLoad = false;
            // Binds the checkbox to the ProductGroupEnable setting with immediate updates. The
            // handler below saves the settings table on every property change, so a toggle is
            // persisted straight away.
            checkBoxProductGroupEnable.绑定设置项Bool("ProductGroupEnable", appSetting461.AppSettingAPI_461, DataSourceUpdateMode.OnPropertyChanged);
            ((DataTableBase)appSetting461.AppSettingAPI_461).PropertyChanged += (s, e) =>
            {
                appSetting461.AppSettingAPI461_Save(true);
            };
        }

        /// <summary>
        /// 选择组合数据集合
        /// </summary>
        List<ProductsNameOnly2> ItemDetalisList { get; set; } = new List<ProductsNameOnly2>();
        private void btn全部_Click(object sender, EventArgs e) { getData(); }
        private void btn刷新_Click(object sender, EventArgs e)
        {
            // Unlike the load step, this reloads groups without IncludeMany, then refreshes the
            // details only if a group is still selected.
            var groups = State.fsql.Select<ProductGroup>().ToList();
            MainItemList.Clear();
            groups.ForEach(MainItemList.Add);
            if (SelectItem != null)
            {
                getData();
            }
        }

        private void CellDblClick(object sender, DataGridViewCellEventArgs e)
        {
            btn选择批次_Click(sender, e);
        }

        BindingList<ProductGroup> MainItemList { get; set; } = new BindingList<ProductGroup>();
        bool NoEvent { get; set; } = false;
        private void btn新单_Click(object sender, EventArgs e)
        {
            // While NoEvent is true, btn选择批次_Click returns early, so SelectItem stays the group
            // returned by 新建商品组合 while the list is rebuilt.
            NoEvent = true;
            SelectItem = ReportService.新建商品组合();
            var groups = State.fsql.Select<ProductGroup>().ToList();
            MainItemList.Clear();
            groups.ForEach(MainItemList.Add);
            // Puts the cursor on the GroupName cell of the last row so the user can start naming
            // the group.
            dgvMain.CurrentCell = dgvMain.Rows[dgvMain.Rows.Count - 1].Cells["GroupName"];
            NoEvent = false;
        }

        private void SaveDataOrder(object sender, DataGridViewCellEventArgs e)
        {
            if (dgvMain.CurrentRow == null) return;
            // Writes the edited group row back; an update that affects zero rows is reported as a
            // save failure.
            if (State.fsql.Update<ProductGroup>().SetSource(dgvMain.CurrentRow.DataBoundItem as ProductGroup).ExecuteAffrows() == 0)
            {
                MessageBox.Show("保存主单出错");
            }
        }

        private void getData()
        {


            // Needs SelectItem to be set. It reads the group's details ordered by product barcode
            // and rebinds the grid, replacing ItemDetalisList, which btn生成销售单_Click uses later.
            ItemDetalisList = State.fsql.Select<ProductGroupDetails>().Where(a => a.GroupID == SelectItem.ID)
                .OrderBy(a => a.Products.BarCode)
                .ToList(a => new ProductsNameOnly2());
            dgv.DataSource = ItemDetalisList;
            dgv.Columns[0].Visible = false;
        }

        private void btn删除_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            ProductsNameOnly2 cust = dgv.CurrentRow.DataBoundItem as ProductsNameOnly2;
            // Deletes by product and group rather than by a single detail row, then reloads the
            // grid.
            State.fsql.Delete<ProductGroupDetails>().Where(a => a.ProductID == cust.ProductID && a.GroupID == SelectItem.ID).ExecuteAffrows();
            getData();
        }
        private void btn选择批次_Click(object sender, EventArgs e)
        {
            if (dgvMain.CurrentRow == null) return;
            // Skips selection during the first load and while a new group is being added.
            if (IsFirstLoad || NoEvent) return;
            SelectItem = dgvMain.CurrentRow.DataBoundItem as ProductGroup;
            if (SelectItem != null)
            {
                getData();
            }
        }
        private void btn清空选择_Click(object sender, EventArgs e)
        {
            // After confirmation, removes every detail of the selected group; the group itself
            // stays.
            if (MessageBox.Show("确定要清空内容吗?", "清空", MessageBoxButtons.YesNo) == DialogResult.No) return;
            State.fsql.Delete<ProductGroupDetails>().Where(a => a.GroupID == SelectItem.ID).ExecuteAffrows();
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
                var detail = dgv.CurrentRow.DataBoundItem as ProductGroupDetails;
                // A non-empty string from the service is treated as a message to show to the user.
                var 结果 = ReportService.商品组合详单SaveData(SelectItem, detail);
                if (!string.IsNullOrEmpty(结果))
                {
                    MessageBox.Show(结果);
                }
            }
            catch (Exception z)
            {
                MessageBox.Show("保存详单出错," + z.Message);
            }
        }
        private void btn保存_Click(object sender, EventArgs e)
        {
            // Saves SelectItem, the group last selected or created, not necessarily the row under
            // the cursor.
            if (State.fsql.Update<ProductGroup>().SetSource(SelectItem).ExecuteAffrows() == 0)
            {
                MessageBox.Show("保存主单出错");
            }
        }

        private void btn删除主单_Click(object sender, EventArgs e)
        {
            if (dgvMain.CurrentRow == null) return;
            ProductGroup cust = dgvMain.CurrentRow.DataBoundItem as ProductGroup;
            if (MessageBox.Show("是否删除组合条目(" + cust.GroupName + ")?", "询问", MessageBoxButtons.YesNo) == DialogResult.No)
            {
                return;
            }
            else
            {
                // Deletes the group and then its details. Removing the item from the bound list
                // updates the left grid without a reload.
                State.fsql.Delete<ProductGroup>().Where(cust).ExecuteAffrows();
                State.fsql.Delete<ProductGroupDetails>().Where(a => a.GroupID == cust.ID).ExecuteAffrows();
                MainItemList.Remove(cust);
            }
        }

        private Form选择商品 Form选择商品 { get; set; }
        private void btn添加商品_Click(object sender, EventArgs e)
        {
            // Reuses one picker window and creates a new one only after the old one has been
            // closed and disposed.
            if (Form选择商品 == null || Form选择商品.IsDisposed)
            {
                Form选择商品 = new Form选择商品(State, ReportService, MessageID);
            }
            Form选择商品.Show();
        }

        /// <summary>
        /// 选择要生成销售单的商品组合
        /// </summary>
        public ProductGroup SelectItem { get; set; }

        private void btn生成销售单_Click(object sender, EventArgs e)
        {
            try
            {
                // An empty detail grid sends nothing.
                if (dgv.RowCount == 0) return;
                List<DORVOLIO.Models.Dto.DirectDto> productsDtoQtys = new List<DORVOLIO.Models.Dto.DirectDto>();
                // Each detail counts as quantity 1 and is then grouped by barcode. For example,
                // barcodes A, A and B become A×2 and B×1, and that list is sent on the
                // "Messenger生成销售单" channel.
                ItemDetalisList.ForEach(delegate (ProductsNameOnly2 item)
                {
                    productsDtoQtys.Add(new DORVOLIO.Models.Dto.DirectDto()
                    {
                        BarCode = item.BarCode,
                        Quantity = 1
                    });
                });
                productsDtoQtys = productsDtoQtys.GroupBy(a => a.BarCode).Select(a => new DORVOLIO.Models.Dto.DirectDto()
                {
                    BarCode = a.Key,
                    Quantity = a.Sum(b => b.Quantity)
                }).ToList();
                Messenger.Default.Send(productsDtoQtys, "Messenger生成销售单");
            }
            catch (Exception exception)
            {
                MessageBox.Show(exception.Message, "Error");

            }
        }
    }
}
