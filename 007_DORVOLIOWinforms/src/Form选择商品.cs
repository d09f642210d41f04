/*
 * Lets the user pick a product from a paged, searchable product grid and sends it back to the
 * opening window through the MvvmLight messenger. Every search, filter click and scroll goes
 * through getData. It builds one FreeSql query from the search box, the optional category and
 * supplier grids and the cached sort order, then fills ItemList, which dgvProducts shows. Page,
 * Count and IsBusy are shared by getData, the scroll handler and the column-sort handler, so
 * paging depends on the total from the last query. Confirming sends the current row under a token
 * that carries MessageID, and closing unregisters the form from the messenger.
 */
using System;
using System.ComponentModel;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

using DORVOLIO.Extensions;
using DORVOLIO.i18n;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services;
using DORVOLIO.Services.Extensions;

using GalaSoft.MvvmLight.Messaging;
using static DORVOLIO.Enums.MessengerType;

using RookieControls;

using Label = System.Windows.Forms.Label;

namespace DORVOLIO.Winforms
{
	public class Form选择商品 : FormBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
	{
		public Form选择商品()
		{
			InitializeComponent();
		}

		/// <summary>
		/// The state, report service and optional id go to FormBase; getData reads State.fsql and
		/// btn类别供应商_Click reads ReportService.
		/// </summary>
		public Form选择商品(SessionState state, ReportService reportService, Guid? id = null)
			: base(state, reportService, id)
		{
			InitializeComponent();
		}

		/// <summary>
		/// getData clears this list for a fresh query and appends to it for each later page, so its
		/// Count is the number of loaded rows that is compared against the total Count.
		/// </summary>
		BindingList<ProductsNameOnly2> ItemList { get; set; } = new BindingList<ProductsNameOnly2>();

		private void Form选择商品_Load(object sender, EventArgs e)
		{
			dgvCategories.DataGridView2();
			dgvSuppliers.DataGridView2();
			this.TransFrom();

			// Binds dgvProducts to ItemList with a checkbox column, hides ProductID and formats
			// UnitPrice as currency.
			dgvProducts.GenDgv<ProductsNameOnly2>(ignore: new[] { "ProductID" }, 
				formatRMB: new[] { "UnitPrice" },
				num: 1, 
				align: DataGridViewContentAlignment.MiddleCenter, 
				dgvSelectedModel: DataGridViewSelectionMode.FullRowSelect, 
				haveCheckBox: true,
				isFirstLoad: IsFirstLoad,
				DataSource: ItemList);

			dgvProducts.DGV点击排序();
			// Only a sortMode of "asc" sorts ascending in memory; any other value sorts
			// descending.
			dgvProducts.DGV点击排序Handler((columnBindingName, sortMode, dgv) =>
			{
				// If only some rows are loaded, the query is re-run sorted on the server.
				// Otherwise the list is sorted in memory.
				if (ItemList.Count < Count)
				{
					getData(false, false, columnBindingName + " " + sortMode);
				}
				else
				{
					ItemList.Sort(columnBindingName, sortMode == "asc");
				}
			});

			dgvProducts.Scroll += new ScrollEventHandler((s, c) =>
			{
				if (c.ScrollOrientation == ScrollOrientation.VerticalScroll)
				{
					// Fetches the next page once the last rows come into view.
					if (c.NewValue >= dgvProducts.RowCount - dgvProducts.DisplayedRowCount(true))
					{
						getData(true, false);
					}
				}
			});

			// The first query loads page 1 in the default barcode order.
			getData();

		}

		private void btn类别供应商_Click(object sender, EventArgs e)
		{
			SplitContainer1.Panel1Collapsed = !SplitContainer1.Panel1Collapsed;

			// The two lists are fetched only the first time the panel opens; later toggles reuse
			// them.
			if (dgvCategories.DataSource == null)
			{
				dgvCategories.DataSource = ReportService.类别列表(b单选: true, b必选: false, FillByCN, "全部");
				// getData reads the category ID from cell 2 and the supplier ID from cell 0, and
				// both of these columns are hidden here.
				dgvCategories.Columns[1].Visible = false;
				dgvCategories.Columns[2].Visible = false;
			}
			if (dgvSuppliers.DataSource == null)
			{
				dgvSuppliers.DataSource = ReportService.供应商列表(b单选: true, b必选: false, FillByCN, "全部");
				dgvSuppliers.Columns[0].Visible = false;
				dgvSuppliers.Columns[2].Visible = false;
			}
			// Collapsing clears the selection but does not reload, so the grid keeps its filtered
			// rows until the next query, which then ignores both filters.
			if (SplitContainer1.Panel1Collapsed)
			{
				dgvCategories.ClearSelection();
				dgvSuppliers.ClearSelection();
			}
		}

		private void btn查找_Click(object sender, EventArgs e)
		{
			// Drops any column sort, so the search goes back to the default barcode order.
			getData(resetOrderby: true);
		}

		string CacheOrderby { get; set; }

		/// <summary>
		/// Loads products into ItemList. A fresh load starts at page 1 and clears the list;
		/// more=true adds the next 1000-row page. IsBusy drops overlapping calls, such as repeated
		/// scroll events.
		/// </summary>
		private void getData(bool more = false, bool all = false, string orderby = null, bool resetOrderby = false)
		{
			// IsBusy is set before any work, so a second call during this one returns at once.
			if(IsBusy) return;
			IsBusy=true;
			// Clears IsBusy after 3 seconds should the query fail. Every return below clears it
			// at once.
			Task.Run(async () =>
			{
				await Task.Delay(3000);
				IsBusy = false;

			});

			if (resetOrderby)
			{
				CacheOrderby = null;
			}
			// A new sort order or the "all" request also restarts from page 1, because the
			// appended rows must follow one ordering.
			if (!more || all || orderby != null)
			{
				Page = 1;
				ItemList.Clear();
			}
			else
			{
				// Paging stops once every counted row is loaded.
				if (ItemList.Count >= Count)
				{
					IsBusy = false;
					return;
				}
				// With 2500 matching rows, the first three pages bring ItemList to 1000, 2000 and
				// 2500 rows, and a fourth call stops at the check above.
				Page++;
			}

			// An ID of 0 means no filter. The filters apply only while the side panel is open.
			int categoryID = SplitContainer1.Panel1Collapsed == false && dgvCategories.CurrentRow != null ? (int)dgvCategories.CurrentRow.Cells[2].Value : 0;
			int supplierID = SplitContainer1.Panel1Collapsed == false && dgvSuppliers.CurrentRow != null ? (int)dgvSuppliers.CurrentRow.Cells[0].Value : 0;

			// WhereIf adds a condition only when its first argument is true. The search text
			// matches a barcode, user code or product name that contains it.
			var fsqlSelect = State.fsql.Select<ProductsLite>()
				.WhereIf(categoryID != 0, a => a.CategoryID == categoryID)
				.WhereIf(supplierID != 0, a => a.SupplierID == supplierID)
				.WhereIf(!string.IsNullOrWhiteSpace(textBox查找.Text), a => a.BarCode.Contains(textBox查找.Text) || a.UserCode.Contains(textBox查找.Text) || a.ProductName.Contains(textBox查找.Text));

			// A column sort stays in force for later paging and filtering until the search button
			// resets it.
			CacheOrderby = orderby ?? CacheOrderby;
			if (CacheOrderby != null)
			{
				fsqlSelect = fsqlSelect.OrderBy(CacheOrderby);
			}
			else
			{
				// The default order puts shorter barcodes first. For example, "12" comes before
				// "100".
				fsqlSelect = fsqlSelect.OrderBy(a => a.BarCode.Length).OrderBy(a => a.BarCode);
			}

			// With all set, no page is applied, so every matching row loads at once and later
			// scroll calls stop because ItemList.Count reaches Count.
			if (!all)
			{
				// Page 2 with a size of 1000 returns rows 1001 to 2000 of the ordered result.
				fsqlSelect = fsqlSelect.Page(Page, 1000);
			}
			// Count is taken with the same filters, so "loaded/total" on the label matches the
			// query.
			var itemList = fsqlSelect
				.Count(out Count)
				.ToList(a => new ProductsNameOnly2()
				{
				});

			// An empty page while rows are already loaded leaves the label unchanged.
			if (itemList.Count == 0)
			{
				if (ItemList.Count == 0)
					label1.Text = string.Empty;
				IsBusy = false;
			}
			else
			{
				itemList.ForEach(ItemList.Add);
				// For example, after two pages of a 2500-row result the label reads "2000/2500".
				label1.Text = $"{ItemList.Count}/{Count}";
				IsBusy = false;
			}

		}

		private void btn确定_Click(object sender, EventArgs e)
		{
			if (dgvProducts.CurrentRow == null)
				return;
			try
			{
				// The product sent is the current row's item; the checkbox column plays no part
				// here.
				var ent = dgvProducts.CurrentRow.DataBoundItem as ProductsNameOnly2;

				// MessageID in the token ensures that only the window that opened this picker
				// receives the product.
				Messenger.Default.Send(ent, $"{nameof(Messenger选择商品)}{MessageID}");

				// When SelectAndMinimized is set, the form is minimized instead of closed, so it
				// can be restored for another pick.
				if (SelectAndMinimized)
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
			// TimeStamp is set only on the first text change. Every change reloads from page 1.
			TimeStamp = TimeStamp ?? DateTime.Now;
			getData();
		}

		private void dgvdgvSuppliers_cell_click(object sender, DataGridViewCellEventArgs e)
		{
			// A click on any supplier or category cell reloads page 1 using the newly selected row
			// as the filter.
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
			// Loads every matching row in one unpaged query.
			getData(all: true);
		}

		private void Form_Closing(object sender, FormClosingEventArgs e)
		{
			// Drops this form's message subscriptions so a closed form no longer receives
			// messages.
			Messenger.Default.Unregister(this);
		}

		#region Designer
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		private System.ComponentModel.IContainer components = null;

		internal System.Windows.Forms.SplitContainer SplitContainer1;
		internal System.Windows.Forms.DataGridView dgvProducts;
		internal System.Windows.Forms.DataGridView dgvSuppliers;
		internal System.Windows.Forms.DataGridView dgvCategories;
		internal System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1;
		internal RoundButton btn查找;
		internal RoundButton btn确定;
		private System.Windows.Forms.TextBox textBox查找;
		internal RoundButton btn类别供应商;
		internal RoundButton btn取消;
		private Label label1;
		internal RoundButton btn全部;

		/// <summary>
		/// Panel1 starts collapsed, so the category and supplier filters stay off until btn类别供应商
		/// opens it.
		/// </summary>
		private void InitializeComponent()
		{
			this.SplitContainer1 = new System.Windows.Forms.SplitContainer();
			this.dgvSuppliers = new System.Windows.Forms.DataGridView();
			this.dgvCategories = new System.Windows.Forms.DataGridView();
			this.dgvProducts = new System.Windows.Forms.DataGridView();
			this.FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
			this.btn类别供应商 = new RookieControls.RoundButton();
			this.textBox查找 = new System.Windows.Forms.TextBox();
			this.btn查找 = new RookieControls.RoundButton();
			this.label1 = new System.Windows.Forms.Label();
			this.btn全部 = new RookieControls.RoundButton();
			this.btn确定 = new RookieControls.RoundButton();
			this.btn取消 = new RookieControls.RoundButton();
			((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).BeginInit();
			this.SplitContainer1.Panel1.SuspendLayout();
			this.SplitContainer1.Panel2.SuspendLayout();
			this.SplitContainer1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.dgvSuppliers)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.dgvCategories)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).BeginInit();
			this.FlowLayoutPanel1.SuspendLayout();
			this.SuspendLayout();
			// 
			// SplitContainer1
			// 
			this.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.SplitContainer1.Location = new System.Drawing.Point(0, 0);
			this.SplitContainer1.Name = "SplitContainer1";
			// 
			// SplitContainer1.Panel1
			// 
			this.SplitContainer1.Panel1.Controls.Add(this.dgvSuppliers);
			this.SplitContainer1.Panel1.Controls.Add(this.dgvCategories);
			this.SplitContainer1.Panel1Collapsed = true;
			// 
			// SplitContainer1.Panel2
			// 
			this.SplitContainer1.Panel2.Controls.Add(this.dgvProducts);
			this.SplitContainer1.Panel2.Padding = new System.Windows.Forms.Padding(3);
			this.SplitContainer1.Size = new System.Drawing.Size(948, 428);
			this.SplitContainer1.SplitterDistance = 243;
			this.SplitContainer1.SplitterWidth = 10;
			this.SplitContainer1.TabIndex = 5;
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
			// dgvProducts
			// 
			this.dgvProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.dgvProducts.Dock = System.Windows.Forms.DockStyle.Fill;
			this.dgvProducts.Location = new System.Drawing.Point(3, 3);
			this.dgvProducts.Name = "dgvProducts";
			this.dgvProducts.RowTemplate.Height = 23;
			this.dgvProducts.Size = new System.Drawing.Size(942, 422);
			this.dgvProducts.TabIndex = 1;
			this.dgvProducts.CellClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvProducts_cell_click);
			// 
			// FlowLayoutPanel1
			// 
			this.FlowLayoutPanel1.Controls.Add(this.btn类别供应商);
			this.FlowLayoutPanel1.Controls.Add(this.textBox查找);
			this.FlowLayoutPanel1.Controls.Add(this.btn查找);
			this.FlowLayoutPanel1.Controls.Add(this.label1);
			this.FlowLayoutPanel1.Controls.Add(this.btn全部);
			this.FlowLayoutPanel1.Controls.Add(this.btn确定);
			this.FlowLayoutPanel1.Controls.Add(this.btn取消);
			this.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.FlowLayoutPanel1.Location = new System.Drawing.Point(0, 428);
			this.FlowLayoutPanel1.Name = "FlowLayoutPanel1";
			this.FlowLayoutPanel1.Padding = new System.Windows.Forms.Padding(0, 10, 0, 0);
			this.FlowLayoutPanel1.Size = new System.Drawing.Size(948, 63);
			this.FlowLayoutPanel1.TabIndex = 0;
			// 
			// btn类别供应商
			// 
			this.btn类别供应商.Anchor = AnchorStyles.None;
			this.btn类别供应商.Location = new System.Drawing.Point(3, 13);
			this.btn类别供应商.Name = "btn类别供应商";
			this.btn类别供应商.Size = new System.Drawing.Size(92, 41);
			this.btn类别供应商.TabIndex = 6;
			this.btn类别供应商.Text = "供应商类别";
			this.btn类别供应商.UseVisualStyleBackColor = true;
			this.btn类别供应商.Click += new System.EventHandler(this.btn类别供应商_Click);
			// 
			// textBox查找
			// 
			this.textBox查找.Anchor = AnchorStyles.None;
			this.textBox查找.Font = new System.Drawing.Font("宋体", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.textBox查找.Location = new System.Drawing.Point(108, 20);
			this.textBox查找.Margin = new System.Windows.Forms.Padding(10);
			this.textBox查找.Name = "textBox查找";
			this.textBox查找.Size = new System.Drawing.Size(261, 26);
			this.textBox查找.TabIndex = 0;
			this.textBox查找.TextChanged += new System.EventHandler(this.textBox1_TextChanged);
			// 
			// btn查找
			// 
			this.btn查找.Anchor = AnchorStyles.None;
			this.btn查找.Location = new System.Drawing.Point(382, 13);
			this.btn查找.Name = "btn查找";
			this.btn查找.Size = new System.Drawing.Size(61, 41);
			this.btn查找.TabIndex = 2;
			this.btn查找.Text = "查找";
			this.btn查找.UseVisualStyleBackColor = true;
			this.btn查找.Click += new System.EventHandler(this.btn查找_Click);
			// 
			// label1
			// 
			this.label1.Anchor = AnchorStyles.None;
			this.label1.AutoSize = true;
			this.label1.Location = new System.Drawing.Point(456, 32);
			this.label1.Margin = new System.Windows.Forms.Padding(10, 20, 10, 10);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(0, 12);
			this.label1.TabIndex = 7;
			this.label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
			// 
			// btn全部
			// 
			this.btn全部.Anchor = AnchorStyles.None;
			this.btn全部.Location = new System.Drawing.Point(469, 13);
			this.btn全部.Name = "btn全部";
			this.btn全部.Size = new System.Drawing.Size(61, 41);
			this.btn全部.TabIndex = 8;
			this.btn全部.Text = "全部";
			this.btn全部.UseVisualStyleBackColor = true;
			this.btn全部.Click += new System.EventHandler(this.btn全部_Click);
			// 
			// btn确定
			// 
			this.btn确定.Anchor = AnchorStyles.None;
			this.btn确定.Location = new System.Drawing.Point(536, 13);
			this.btn确定.Name = "btn确定";
			this.btn确定.Size = new System.Drawing.Size(146, 41);
			this.btn确定.TabIndex = 3;
			this.btn确定.Text = "确定";
			this.btn确定.UseVisualStyleBackColor = true;
			this.btn确定.Click += new System.EventHandler(this.btn确定_Click);
			// 
			// btn取消
			// 
			this.btn取消.Anchor = AnchorStyles.None;
			this.btn取消.Location = new System.Drawing.Point(688, 13);
			this.btn取消.Name = "btn取消";
			this.btn取消.Size = new System.Drawing.Size(146, 41);
			this.btn取消.TabIndex = 5;
			this.btn取消.Text = "取消";
			this.btn取消.UseVisualStyleBackColor = true;
			this.btn取消.Click += new System.EventHandler(this.btn取消_Click);
			// 
			// Form选择商品
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(948, 491);
			this.Controls.Add(this.SplitContainer1);
			this.Controls.Add(this.FlowLayoutPanel1);
			this.Name = "Form选择商品";
			StartPosition = FormStartPosition.Manual;
			this.Text = "选择商品";
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form_Closing);
			this.Load += new System.EventHandler(this.Form选择商品_Load);
			this.SplitContainer1.Panel1.ResumeLayout(false);
			this.SplitContainer1.Panel2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).EndInit();
			this.SplitContainer1.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.dgvSuppliers)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.dgvCategories)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.dgvProducts)).EndInit();
			this.FlowLayoutPanel1.ResumeLayout(false);
			this.FlowLayoutPanel1.PerformLayout();
			this.ResumeLayout(false);

		}

		#endregion
	}
}
