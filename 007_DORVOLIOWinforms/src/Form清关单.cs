/*
 * Loads, edits and saves TransportDocs2 rows through State.fsql, either for the one sales order in
 * OrderID or for all documents. btn刷新_Click fills Item and picks Order, asking ReportService to
 * create a document when the sales order has none. 绑定 then binds the labelled input boxes and the
 * payment radio pair to the current Order. Clicking a grid row swaps Order for that Item entry and
 * rebinds it. Saving updates the document row, then points the sales order's DocType and DocID at
 * it. IsFirstLoad keeps the radio handler from writing to Order while the form is first bound.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using Microsoft.Extensions.DependencyInjection;
using DORVOLIO.Services;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using static DORVOLIO.Enums;
using DORVOLIO.Models.Entity;

namespace DORVOLIO.Winforms
{
	/// <summary>
	/// Edits TransportDocs2 documents. With OrderID set, it shows the one document of that sales
	/// order and creates one if none exists. Without it, it lists every document.
	/// </summary>
	public class Form清关单 : FormBase, DORVOLIO.Services.ServiceCollectionExtension.ITransientDependency
    {
        /// <summary>
        /// Null means list mode. When set, btn刷新_Click filters documents by it, btn新单_Click passes
        /// it on, and btn保存_Click links that sales order to the saved document.
        /// </summary>
        public int? OrderID;
        /// <summary>
        /// The document the inputs are bound to. btn刷新_Click, btn新单_Click and DgvCellClick replace
        /// it, and each replacement is followed by a call to 绑定.
        /// </summary>
        public TransportDocs2 Order = new TransportDocs2();
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Messenger.Default keeps registrations until removed, so the form unregisters itself
            // on close.
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Unregister(this);
        }
        private void Form_Load(object sender, EventArgs e)
        {

            // Loads Order before 绑定 binds the inputs to it; 绑定 binds to the instance, so it must
            // run again whenever Order is replaced.
            btn刷新_Click(null, null);
            // Item is handed to the grid here, so later changes to Item show up as grid rows. If
            // btn刷新_Click fell through to btn新单_Click above, that path's 绑定 call has already
            // cleared IsFirstLoad before this call reads it.
            FormExtensions.GenDgvEdit(dgvOrder, null, null, null, null, 2, default, null, null, "", DataGridViewAutoSizeColumnsMode.Fill, null, 1, null, null, 0, false, null, null, DataGridViewSelectionMode.CellSelect, false, false, IsFirstLoad, Item);
            绑定();
            // Edits to Order's properties refresh the grid and ucInputBox1's input so they show
            // the new values.
            Order.ValueChanged += name =>
            {
                this.dgvOrder.Refresh();
                ucInputBox1.InputValue.Refresh();
                return true;
            };
            
        }

        private void 绑定()
        {
            // Each box is cleared before rebinding because 绑定 runs again on every Order swap, and
            // Windows Forms rejects a second binding to the same "Text" property.
            ucInputBox0.InputValue.DataBindings.Clear();
            ucInputBox0.InputLabel.Text = nameof(Order.OrderID);
            ucInputBox0.InputValue.DataBindings.Add("Text", Order, nameof(Order.OrderID), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox1.InputValue.DataBindings.Clear();
            ucInputBox1.InputLabel.Text = nameof(Order.REMITENTE);
            ucInputBox1.InputValue.DataBindings.Add("Text", Order, nameof(Order.REMITENTE), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox2.InputValue.DataBindings.Clear();
            ucInputBox2.InputLabel.Text = nameof(Order.DESTINATATRIO);
            ucInputBox2.InputValue.DataBindings.Add("Text", Order, nameof(Order.DESTINATATRIO), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox3.InputValue.DataBindings.Clear();
            ucInputBox3.InputLabel.Text = nameof(Order.MERCANCIA);
            ucInputBox3.InputValue.DataBindings.Add("Text", Order, nameof(Order.MERCANCIA), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox4.InputValue.DataBindings.Clear();
            ucInputBox4.InputLabel.Text = nameof(Order.INCOTERM);
            ucInputBox4.InputValue.DataBindings.Add("Text", Order, nameof(Order.INCOTERM), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox5.InputValue.DataBindings.Clear();
            // Some labels use GetDisplayNameI and others the raw property name.
            ucInputBox5.InputLabel.Text = Order.GetDisplayNameI(nameof(Order.PESO_BRUTO), null);
            ucInputBox5.InputValue.DataBindings.Add("Text", Order, nameof(Order.PESO_BRUTO), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox6.InputValue.DataBindings.Clear();
            ucInputBox6.InputLabel.Text = nameof(Order.BULTOS);
            ucInputBox6.InputValue.DataBindings.Add("Text", Order, nameof(Order.BULTOS), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox7.InputValue.DataBindings.Clear();
            ucInputBox7.InputLabel.Text = nameof(Order.M3);
            ucInputBox7.InputValue.DataBindings.Add("Text", Order, nameof(Order.M3), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox8.InputValue.DataBindings.Clear();
            ucInputBox8.InputLabel.Text = Order.GetDisplayNameI(nameof(Order.PTO_ORIGEN), null);
            ucInputBox8.InputValue.DataBindings.Add("Text", Order, nameof(Order.PTO_ORIGEN), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox9.InputValue.DataBindings.Clear();
            ucInputBox9.InputLabel.Text = Order.GetDisplayNameI(nameof(Order.PTO_DESTINO), null);
            ucInputBox9.InputValue.DataBindings.Add("Text", Order, nameof(Order.PTO_DESTINO), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox10.InputValue.DataBindings.Clear();
            ucInputBox10.InputLabel.Text = nameof(Order.CONTENEDORES);
            ucInputBox10.InputValue.DataBindings.Add("Text", Order, nameof(Order.CONTENEDORES), true, DataSourceUpdateMode.OnPropertyChanged);
            label11.Text = Order.GetDisplayNameI(nameof(Order.Forma_de_pago), null);
            // Any stored value other than radioButton2's text, including null, checks
            // radioButton1. After the first load this fires radioButton1_CheckedChanged and writes
            // the value back, so a null Forma_de_pago becomes radioButton1's text.
            radioButton1.Checked = Order.Forma_de_pago != radioButton2.Text;
            radioButton2.Checked = !radioButton1.Checked;
            ucInputBox12.InputValue.DataBindings.Clear();
            ucInputBox12.InputLabel.Text = Order.GetDisplayNameI(nameof(Order.Fecha_vencimiento), null);
            ucInputBox12.InputValue.DataBindings.Add("Text", Order, nameof(Order.Fecha_vencimiento), true, DataSourceUpdateMode.OnPropertyChanged);
            ucInputBox13.InputValue.DataBindings.Clear();
            ucInputBox13.InputLabel.Text = Order.GetDisplayNameI(nameof(Order.Cuenta_bancaria), null);
            ucInputBox13.InputValue.DataBindings.Add("Text", Order, nameof(Order.Cuenta_bancaria), true, DataSourceUpdateMode.OnPropertyChanged);


            // Cleared only after the first binding, so the radio assignment above does not write
            // to Order during the initial load.
            IsFirstLoad = false;
        }

        /// <summary>
        /// Holds the loaded documents. Its positions match grid row indexes, which DgvCellClick
        /// relies on.
        /// </summary>
        private BindingList<TransportDocs2> Item { get; set; } = new BindingList<TransportDocs2>();
		public Form清关单(SessionState state ,
			ReportService reportService ,
			ImportExportsService importExportsService
			) : base(state ,  reportService , importExportsService  )
		{
			InitializeComponent();
			// Each form instance gets its own new MessageID.
			MessageID = Guid.NewGuid();
		}


		private void btn保存_Click(object sender, EventArgs e)
		{
			// An update affecting zero rows means no stored row matched Order. The sales order is
			// then left unlinked.
			Order.ModifyDate = DateTime.Now;
			// Stamps ModifyDate before the update so that the saved row carries the save time.
			if (State.fsql.Update<TransportDocs2>().SetSource(Order).ExecuteAffrows() == 0)
			{
				MessageBox.Show("保存主单出错");
				return;
			}
            // In list mode only the document row is saved, and the close prompt is not offered.
            if (OrderID.HasValue)
            {
                // The sales order is pointed at the document only after the document row itself
                // was updated.
                if (State.fsql.Update<OrdersLite>().Set(a => a.DocType, 附加单据类型.TransportDocs2).Set(a => a.DocID, Order.ID)
					.Where(a => a.OrderID == OrderID).ExecuteAffrows() == 0)
                {
                    MessageBox.Show("保存销售单出错");
                    return;
                }
                if (MessageBox.Show("是否关闭窗口?", "询问", MessageBoxButtons.YesNo) == DialogResult.Yes)
                {
                    // Tells a caller that opened the form modally that the save went through.
                    this.DialogResult = DialogResult.OK;
                    this.Close();
                }
            }
        }
		private void DgvCellClick(object sender, DataGridViewCellEventArgs e)
		{
			// CurrentRow can be null, for example when the grid has no rows, so the click is
			// ignored then.
			if (dgvOrder.CurrentRow != null)
            {
                // The row index is used directly as an index into Item, so grid rows must stay in
                // Item's order.
                Order = this.Item[dgvOrder.CurrentRow.Index];
                绑定();
            }
		}

        private async void btn新单_Click(object sender, EventArgs e)
        {
            // A null result means no document could be created, and the user is told so.
            var order = ReportService.新建清关单(OrderID);
            if (order is not null)
            {
                Order = order;
                // The grid is reduced to the new document alone, so row 0 maps to Order.
                Item.Clear();
                Item.Add(Order);
                绑定();
                // Polls every 100 ms until IsBusy clears. A synchronous caller such as btn刷新_Click
                // gets control back at the first await, before this wait ends.
                do
                {
                    await Task.Delay(100);
                } while (IsBusy);
            }
            else
            {
                MessageBox.Show("没有找到单子");
            }


        }

        private void btn刷新_Click(object sender, EventArgs e)
        {
            // Cleared first so that pressing refresh again replaces the rows instead of appending
            // duplicates.
            Item.Clear();
            if (OrderID.HasValue)
            {
                // First() yields null when the sales order has no document yet. A new one is then
                // created.
                var order = State.fsql.Select<TransportDocs2>().Where(c => c.OrderID == OrderID).First();
                if (order is null)
                {
                    // btn新单_Click runs synchronously up to its first await, so Order, Item and the
                    // bindings are already set when it returns here. 绑定 then runs a second time
                    // below unless this is the first load.
                    btn新单_Click(null, null);
                }
                else
                {
                    Order = order;
                    Item.Add(Order);
                }

            }
            else
            {
                // Without a sales order, every document is loaded. If there are none, Order keeps
                // its previous instance.
                State.fsql.Select<TransportDocs2>().ToList().ForEach(Item.Add);
                // Picks the first row so that the bound document matches grid row 0.
                if (Item.Count > 0) Order = Item.First();
            }

            // New documents can only be created for a sales order.
            btn新单.Enabled = OrderID.HasValue;
            // During load this is skipped, because Form_Load calls 绑定 itself after the grid is set
            // up.
            if (!IsFirstLoad) 绑定();
        }

        /// <summary>
        /// Only radioButton1 is wired, but both buttons share panel1. Checking radioButton2
        /// unchecks radioButton1 and fires this handler, so this one handler covers either choice.
        /// </summary>
        private void radioButton1_CheckedChanged(object sender, EventArgs e)
        {
			if (!IsFirstLoad)
			{
				// Stores the selected button's caption as the payment method, so only the two
				// captions are ever written here.
				Order.Forma_de_pago = radioButton1.Checked ? radioButton1.Text : radioButton2.Text;
			}
        }

        private IContainer components = null;

        /// <summary>
        /// Disposes the designer component container, if one was created, before the base form's
        /// own disposal.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// The grid starts hidden inside splitContainer1's collapsed Panel1, so the form opens
        /// showing only the input boxes and the buttons in Panel2.
        /// </summary>
        private void InitializeComponent()
        {
            this.dgvOrder = new DataGridView();
            this.flpToolbar = new FlowLayoutPanel();
            this.ucInputBox1 = new UcInputBox();
            this.ucInputBox2 = new UcInputBox();
            this.ucInputBox3 = new UcInputBox();
            this.ucInputBox4 = new UcInputBox();
            this.ucInputBox5 = new UcInputBox();
            this.ucInputBox6 = new UcInputBox();
            this.ucInputBox7 = new UcInputBox();
            this.ucInputBox8 = new UcInputBox();
            this.ucInputBox9 = new UcInputBox();
            this.ucInputBox10 = new UcInputBox();
            this.panel1 = new Panel();
            this.radioButton2 = new RadioButton();
            this.radioButton1 = new RadioButton();
            this.label11 = new Label();
            this.ucInputBox12 = new UcInputBox();
            this.ucInputBox13 = new UcInputBox();
            this.ucInputBox0 = new UcInputBox();
            this.btn刷新 = new RoundButton();
            this.btn新单 = new RoundButton();
            this.btn保存 = new RoundButton();
            this.splitContainer1 = new SplitContainer();
            this.flowLayoutPanel1 = new FlowLayoutPanel();
            ((ISupportInitialize)(this.dgvOrder)).BeginInit();
            this.flpToolbar.SuspendLayout();
            this.panel1.SuspendLayout();
            ((ISupportInitialize)(this.splitContainer1)).BeginInit();
            this.splitContainer1.Panel1.SuspendLayout();
            this.splitContainer1.Panel2.SuspendLayout();
            this.splitContainer1.SuspendLayout();
            this.flowLayoutPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // dgvOrder
            // 
            this.dgvOrder.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgvOrder.Dock = DockStyle.Fill;
            this.dgvOrder.Location = new System.Drawing.Point(0, 0);
            this.dgvOrder.Name = "dgvOrder";
            this.dgvOrder.RowTemplate.Height = 23;
            this.dgvOrder.Size = new System.Drawing.Size(467, 100);
            this.dgvOrder.TabIndex = 6;
            this.dgvOrder.Visible = false;
            this.dgvOrder.CellClick += new DataGridViewCellEventHandler(this.DgvCellClick);
            // 
            // flpToolbar
            // 
            this.flpToolbar.AutoScroll = true;
            this.flpToolbar.Controls.Add(this.ucInputBox1);
            this.flpToolbar.Controls.Add(this.ucInputBox2);
            this.flpToolbar.Controls.Add(this.ucInputBox3);
            this.flpToolbar.Controls.Add(this.ucInputBox4);
            this.flpToolbar.Controls.Add(this.ucInputBox5);
            this.flpToolbar.Controls.Add(this.ucInputBox6);
            this.flpToolbar.Controls.Add(this.ucInputBox7);
            this.flpToolbar.Controls.Add(this.ucInputBox8);
            this.flpToolbar.Controls.Add(this.ucInputBox9);
            this.flpToolbar.Controls.Add(this.ucInputBox10);
            this.flpToolbar.Controls.Add(this.panel1);
            this.flpToolbar.Controls.Add(this.ucInputBox12);
            this.flpToolbar.Controls.Add(this.ucInputBox13);
            this.flpToolbar.Controls.Add(this.ucInputBox0);
            this.flpToolbar.Dock = DockStyle.Fill;
            this.flpToolbar.Location = new System.Drawing.Point(0, 0);
            this.flpToolbar.Name = "flpToolbar";
            this.flpToolbar.Padding = new Padding(0, 10, 0, 0);
            this.flpToolbar.Size = new System.Drawing.Size(1033, 361);
            this.flpToolbar.TabIndex = 7;
            // 
            // ucInputBox1
            // 
            this.ucInputBox1.Location = new System.Drawing.Point(3, 13);
            this.ucInputBox1.Name = "ucInputBox1";
            this.ucInputBox1.Padding = new Padding(3);
            this.ucInputBox1.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox1.TabIndex = 17;
            // 
            // ucInputBox2
            // 
            this.ucInputBox2.Location = new System.Drawing.Point(509, 13);
            this.ucInputBox2.Name = "ucInputBox2";
            this.ucInputBox2.Padding = new Padding(3);
            this.ucInputBox2.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox2.TabIndex = 18;
            // 
            // ucInputBox3
            // 
            this.ucInputBox3.Location = new System.Drawing.Point(3, 53);
            this.ucInputBox3.Name = "ucInputBox3";
            this.ucInputBox3.Padding = new Padding(3);
            this.ucInputBox3.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox3.TabIndex = 19;
            // 
            // ucInputBox4
            // 
            this.ucInputBox4.Location = new System.Drawing.Point(509, 53);
            this.ucInputBox4.Name = "ucInputBox4";
            this.ucInputBox4.Padding = new Padding(3);
            this.ucInputBox4.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox4.TabIndex = 20;
            // 
            // ucInputBox5
            // 
            this.ucInputBox5.Location = new System.Drawing.Point(3, 93);
            this.ucInputBox5.Name = "ucInputBox5";
            this.ucInputBox5.Padding = new Padding(3);
            this.ucInputBox5.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox5.TabIndex = 21;
            // 
            // ucInputBox6
            // 
            this.ucInputBox6.Location = new System.Drawing.Point(509, 93);
            this.ucInputBox6.Name = "ucInputBox6";
            this.ucInputBox6.Padding = new Padding(3);
            this.ucInputBox6.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox6.TabIndex = 22;
            // 
            // ucInputBox7
            // 
            this.ucInputBox7.Location = new System.Drawing.Point(3, 133);
            this.ucInputBox7.Name = "ucInputBox7";
            this.ucInputBox7.Padding = new Padding(3);
            this.ucInputBox7.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox7.TabIndex = 23;
            // 
            // ucInputBox8
            // 
            this.ucInputBox8.Location = new System.Drawing.Point(509, 133);
            this.ucInputBox8.Name = "ucInputBox8";
            this.ucInputBox8.Padding = new Padding(3);
            this.ucInputBox8.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox8.TabIndex = 24;
            // 
            // ucInputBox9
            // 
            this.ucInputBox9.Location = new System.Drawing.Point(3, 173);
            this.ucInputBox9.Name = "ucInputBox9";
            this.ucInputBox9.Padding = new Padding(3);
            this.ucInputBox9.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox9.TabIndex = 25;
            // 
            // ucInputBox10
            // 
            this.ucInputBox10.Location = new System.Drawing.Point(509, 173);
            this.ucInputBox10.Name = "ucInputBox10";
            this.ucInputBox10.Padding = new Padding(3);
            this.ucInputBox10.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox10.TabIndex = 26;
            // 
            // panel1
            // 
            this.panel1.Controls.Add(this.radioButton2);
            this.panel1.Controls.Add(this.radioButton1);
            this.panel1.Controls.Add(this.label11);
            this.panel1.Location = new System.Drawing.Point(3, 213);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(500, 34);
            this.panel1.TabIndex = 20;
            // 
            // radioButton2
            // 
            this.radioButton2.AutoSize = true;
            this.radioButton2.Dock = DockStyle.Left;
            this.radioButton2.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.radioButton2.Location = new System.Drawing.Point(293, 0);
            this.radioButton2.Name = "radioButton2";
            this.radioButton2.Size = new System.Drawing.Size(130, 34);
            this.radioButton2.TabIndex = 18;
            this.radioButton2.Text = "PAGARE BANCARIO";
            this.radioButton2.UseVisualStyleBackColor = true;
            // 
            // radioButton1
            // 
            this.radioButton1.AutoSize = true;
            this.radioButton1.Checked = true;
            this.radioButton1.Dock = DockStyle.Left;
            this.radioButton1.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.radioButton1.Location = new System.Drawing.Point(121, 0);
            this.radioButton1.Name = "radioButton1";
            this.radioButton1.Size = new System.Drawing.Size(172, 34);
            this.radioButton1.TabIndex = 17;
            this.radioButton1.TabStop = true;
            this.radioButton1.Text = "TRASFERENCIA BANCARIA";
            this.radioButton1.UseVisualStyleBackColor = true;
            this.radioButton1.CheckedChanged += new EventHandler(this.radioButton1_CheckedChanged);
            // 
            // label11
            // 
            this.label11.Dock = DockStyle.Left;
            this.label11.Location = new System.Drawing.Point(0, 0);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(121, 34);
            this.label11.TabIndex = 19;
            this.label11.Text = "label1";
            this.label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // ucInputBox12
            // 
            this.ucInputBox12.Location = new System.Drawing.Point(509, 213);
            this.ucInputBox12.Name = "ucInputBox12";
            this.ucInputBox12.Padding = new Padding(3);
            this.ucInputBox12.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox12.TabIndex = 28;
            // 
            // ucInputBox13
            // 
            this.ucInputBox13.Location = new System.Drawing.Point(3, 253);
            this.ucInputBox13.Name = "ucInputBox13";
            this.ucInputBox13.Padding = new Padding(3);
            this.ucInputBox13.Size = new System.Drawing.Size(500, 83);
            this.ucInputBox13.TabIndex = 29;
            // 
            // ucInputBox0
            // 
            this.ucInputBox0.Location = new System.Drawing.Point(509, 253);
            this.ucInputBox0.Name = "ucInputBox0";
            this.ucInputBox0.Padding = new Padding(3);
            this.ucInputBox0.Size = new System.Drawing.Size(500, 34);
            this.ucInputBox0.TabIndex = 30;
            // 
            // btn刷新
            // 
            this.btn刷新.Location = new System.Drawing.Point(50, 3);
            this.btn刷新.Margin = new Padding(50, 3, 3, 3);
            this.btn刷新.Name = "btn刷新";
            this.btn刷新.Size = new System.Drawing.Size(61, 41);
            this.btn刷新.TabIndex = 16;
            this.btn刷新.Text = "刷新";
            this.btn刷新.UseVisualStyleBackColor = true;
            this.btn刷新.Click += new EventHandler(this.btn刷新_Click);
            // 
            // btn新单
            // 
            this.btn新单.Location = new System.Drawing.Point(117, 3);
            this.btn新单.Name = "btn新单";
            this.btn新单.Size = new System.Drawing.Size(84, 41);
            this.btn新单.TabIndex = 15;
            this.btn新单.Text = "新单";
            this.btn新单.UseVisualStyleBackColor = true;
            this.btn新单.Click += new EventHandler(this.btn新单_Click);
            // 
            // btn保存
            // 
            this.btn保存.Location = new System.Drawing.Point(207, 3);
            this.btn保存.Name = "btn保存";
            this.btn保存.Size = new System.Drawing.Size(76, 41);
            this.btn保存.TabIndex = 14;
            this.btn保存.Text = "保存";
            this.btn保存.UseVisualStyleBackColor = true;
            this.btn保存.Click += new EventHandler(this.btn保存_Click);
            // 
            // splitContainer1
            // 
            this.splitContainer1.Dock = DockStyle.Fill;
            this.splitContainer1.Location = new System.Drawing.Point(0, 0);
            this.splitContainer1.Name = "splitContainer1";
            this.splitContainer1.Panel1.Controls.Add(this.dgvOrder);
            this.splitContainer1.Panel1Collapsed = true;
            this.splitContainer1.Panel2.Controls.Add(this.flpToolbar);
            this.splitContainer1.Panel2.Controls.Add(this.flowLayoutPanel1);
            this.splitContainer1.Size = new System.Drawing.Size(1033, 413);
            this.splitContainer1.SplitterDistance = 467;
            this.splitContainer1.TabIndex = 8;
            // 
            // flowLayoutPanel1
            // 
            this.flowLayoutPanel1.Controls.Add(this.btn刷新);
            this.flowLayoutPanel1.Controls.Add(this.btn新单);
            this.flowLayoutPanel1.Controls.Add(this.btn保存);
            this.flowLayoutPanel1.Dock = DockStyle.Bottom;
            this.flowLayoutPanel1.Location = new System.Drawing.Point(0, 361);
            this.flowLayoutPanel1.Name = "flowLayoutPanel1";
            this.flowLayoutPanel1.Size = new System.Drawing.Size(1033, 52);
            this.flowLayoutPanel1.TabIndex = 31;
            // 
            // Form清关单
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1033, 413);
            this.Controls.Add(this.splitContainer1);
            this.Name = "Form清关单";
            this.Text = "Form清关单";
            this.FormClosing += new FormClosingEventHandler(this.Form_Closing);
            this.Load += new EventHandler(this.Form_Load);
            ((ISupportInitialize)(this.dgvOrder)).EndInit();
            this.flpToolbar.ResumeLayout(false);
            this.panel1.ResumeLayout(false);
            this.panel1.PerformLayout();
            this.splitContainer1.Panel1.ResumeLayout(false);
            this.splitContainer1.Panel2.ResumeLayout(false);
            ((ISupportInitialize)(this.splitContainer1)).EndInit();
            this.splitContainer1.ResumeLayout(false);
            this.flowLayoutPanel1.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        /// <summary>
        /// Designer-created controls. ucInputBox11 has no field, because the payment slot is panel1
        /// with label11 and the two radio buttons.
        /// </summary>
        internal DataGridView dgvOrder;
        internal FlowLayoutPanel flpToolbar;
        internal RoundButton btn保存;
        internal RoundButton btn新单;
        internal RoundButton btn刷新;
        private UcInputBox ucInputBox1;
        private UcInputBox ucInputBox2;
        private UcInputBox ucInputBox3;
        private UcInputBox ucInputBox4;
        private UcInputBox ucInputBox5;
        private UcInputBox ucInputBox6;
        private UcInputBox ucInputBox7;
        private UcInputBox ucInputBox8;
        private UcInputBox ucInputBox9;
        private UcInputBox ucInputBox10;
        private UcInputBox ucInputBox12;
        private UcInputBox ucInputBox13;
        private UcInputBox ucInputBox0;
        private SplitContainer splitContainer1;
        private FlowLayoutPanel flowLayoutPanel1;
        private Panel panel1;
        private RadioButton radioButton2;
        private RadioButton radioButton1;
        private Label label11;
    }
}
