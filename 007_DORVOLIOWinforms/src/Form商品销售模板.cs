/*
 * Keeps a list of products in a sales-template table and builds a random sale from it. Loading,
 * adding and deleting each reload the template rows into the grid through getData. Adding goes
 * through a picker window, which sends the chosen product back over a messenger channel keyed by
 * this form's MessageID, and the handler inserts it. Generating draws random template products one
 * unit at a time until their prices reach the entered amount. It then merges the picks by barcode
 * and sends the list on the "Messenger生成销售单" channel.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using GalaSoft.MvvmLight.Messaging;

namespace DORVOLIO.Winforms;

/// <summary>
/// 商品销售模板
/// </summary>
public class Form商品销售模板 : FormBase, ServiceCollectionExtension.ITransientDependency
{
    /// <summary>
    /// The picker window, kept between clicks; it is null until the first click on the add button.
    /// </summary>
    private Form选择商品 Form选择商品 = null;
    internal SplitContainer SplitContainer1;
    internal DataGridView dgv;
    internal GroupBox GroupBox1;
    internal CheckBox CheckBox过滤库存;
    internal Label Label1;
    internal FlowLayoutPanel FlowLayoutPanel1;
    internal RoundButton btn添加商品;
    internal RoundButton btn删除;
    internal RoundButton btn生成销售单;
    private NumericUpDown numericUpDown1;
    /// <summary>
    /// The rows bound to the grid. Generation draws from this list, so it uses whatever the last
    /// getData loaded.
    /// </summary>
    List<ProductsNameOnly2> _list = new List<ProductsNameOnly2>();
    private IContainer components = null;

    public Form商品销售模板(SessionState state, ReportService reportService) : base(state, reportService)
    {
        InitializeComponent();
        MessageID = Guid.NewGuid();
        // The channel name carries this form's MessageID, which is also given to the picker it
        // opens. Only that picker's selections arrive here.
        Messenger.Default.Register<ProductsNameOnly2>(this, $"Messenger选择商品{MessageID}", (message) =>
        {
            try
            {
                this.Text = message.ProductName;
                // Each product appears in the template at most once.
                if (State.fsql.Select<ProductSalesTemplate>().Where(a=>a.ProductID==message.ProductID).Any())
                {
                    MessageBox.Show("已经存在");
                    return;
                }
                State.fsql.Insert<ProductSalesTemplate>().AppendData(new ProductSalesTemplate
                {
                    ProductID = message.ProductID,
                }).ExecuteAffrows();
                getData();
                dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Error");
            }
        });


    }


    private void Form_Closing(object sender, FormClosingEventArgs e)
    {
        // Drop the messenger registration so the closed form gets no more selections.
        Messenger.Default.Unregister(this);
    }
    private void Form商品销售模板_Load(object sender, EventArgs e)
    {
        dgv.DataGridView2(true);
        this.TransFrom();
        getData();
    }

    void getData()
    {
        // Orders template rows by the linked product's barcode and projects each into a
        // ProductsNameOnly2. Replacing both _list and the DataSource keeps the grid and generation
        // on the same rows.
        this._list = State.fsql.Select<ProductSalesTemplate>().OrderBy(a => a.Products.BarCode).ToList(a => new ProductsNameOnly2());
        dgv.DataSource = _list;
        // Hides whichever column the first property of ProductsNameOnly2 produces.
        dgv.Columns[0].Visible = false;
    }

    private void btn添加商品_Click(object sender, EventArgs e)
    {
        // Reuse the open picker window and create a new one only after it has been closed.
        if (Form选择商品 == null || Form选择商品.IsDisposed)
        {
            Form选择商品 = new Form选择商品(State, ReportService, MessageID);
        }
        Form选择商品.Show();
    }

    private void btn删除_Click(object sender, EventArgs e)
    {
        if (dgv.CurrentRow == null) return;
        // Nothing is deleted when no row is current or the row is not bound to a
        // ProductsNameOnly2.
        if (dgv.CurrentRow.DataBoundItem is not ProductsNameOnly2 cust) return;
        // Deletes by ProductID. Because the add handler blocks duplicates, this removes that
        // product's single template row.
        State.fsql.Delete<ProductSalesTemplate>()
            .Where(a => a.ProductID == cust.ProductID)
            .ExecuteAffrows();

        getData();
    }

    private void btn生成销售单_Click(object sender, EventArgs e)
    {
        try
        {
            // An empty grid ends generation silently.
            if(dgv.RowCount == 0) return;
            decimal sumZZ = default;
            var listss = new List<DirectDto>();
            // With a positive amount, at least one candidate must have a positive price, or the
            // loop could never end. For example, if every price is 0 the total stays 0, which is
            // below 500 forever. With an amount of 0 this check is skipped.
            if (numericUpDown1.Value > 0 && !(CheckBox过滤库存.Checked ? _list.Where(a => a.UnitsInStock > 0) : _list).Any(a => a.UnitPrice > 0))
            {
                MessageBox.Show("没有单价大于零的商品", "Error");
                return;
            }
            // A do-while always adds at least one item, even when the amount is 0. The loop stops
            // once the total reaches the amount, and the last item may overshoot it. Example: for
            // 500 with picks of 200, 200 and 150, the total is 550.
            do
            {
                // The stock filter is applied again on every pick. If no product has stock, the
                // list is empty, so the indexer in PickRandom throws and the catch below reports
                // it.
                var item = (CheckBox过滤库存.Checked ? _list.Where(a => a.UnitsInStock > 0).ToList() : _list).PickRandom();
                listss.Add(new DirectDto() { BarCode = item.BarCode, Quantity = 1 });
                sumZZ += (1 * item.UnitPrice);
                // The break handles totals above the amount, and the while condition handles an
                // exact match. For an amount of 500 with picks of 250 and 250, the total is 500,
                // no break occurs, and 500 < 500 ends the loop.
                if (sumZZ > numericUpDown1.Value)
                {
                    break;
                }
            } while (sumZZ < numericUpDown1.Value);

            // The same product may be picked more than once, so merge the picks into one line per
            // barcode with the summed quantity.
            listss = listss.GroupBy(a => a.BarCode).Select(a => new DirectDto()
                { BarCode = a.Key, Quantity = a.Sum(b => b.Quantity) }).ToList();


            Messenger.Default.Send(listss, "Messenger生成销售单");
        }
        catch (Exception exception)
        {
            MessageBox.Show(exception.Message, "Error");

        }

    }

    protected override void Dispose(bool disposing)
    {
        if (disposing && components != null)
        {
            components.Dispose();
        }
        base.Dispose(disposing);
    }

    /// <summary>
    /// Builds the layout: the grid fills the left panel, and the buttons and parameters sit on the
    /// right. The amount field runs from 0 to 100000000 and starts at 500.
    /// </summary>
    private void InitializeComponent()
    {
        this.SplitContainer1 = new SplitContainer();
        this.dgv = new DataGridView();
        this.btn生成销售单 = new RoundButton();
        this.GroupBox1 = new GroupBox();
        this.CheckBox过滤库存 = new CheckBox();
        this.Label1 = new Label();
        this.FlowLayoutPanel1 = new FlowLayoutPanel();
        this.btn添加商品 = new RoundButton();
        this.btn删除 = new RoundButton();
        this.numericUpDown1 = new NumericUpDown();
        ((ISupportInitialize)this.SplitContainer1).BeginInit();
        this.SplitContainer1.Panel1.SuspendLayout();
        this.SplitContainer1.Panel2.SuspendLayout();
        this.SplitContainer1.SuspendLayout();
        ((ISupportInitialize)this.dgv).BeginInit();
        this.GroupBox1.SuspendLayout();
        this.FlowLayoutPanel1.SuspendLayout();
        ((ISupportInitialize)this.numericUpDown1).BeginInit();
        this.SuspendLayout();
        // 
        // SplitContainer1
        // 
        this.SplitContainer1.Dock = DockStyle.Fill;
        this.SplitContainer1.Location = new Point(0, 0);
        this.SplitContainer1.Name = "SplitContainer1";
        this.SplitContainer1.Panel1.Controls.Add(this.dgv);
        this.SplitContainer1.Panel2.Controls.Add(this.btn生成销售单);
        this.SplitContainer1.Panel2.Controls.Add(this.GroupBox1);
        this.SplitContainer1.Panel2.Controls.Add(this.FlowLayoutPanel1);
        this.SplitContainer1.Panel2.Padding = new Padding(3);
        this.SplitContainer1.Size = new Size(1003, 625);
        this.SplitContainer1.SplitterDistance = 635;
        this.SplitContainer1.SplitterWidth = 10;
        this.SplitContainer1.TabIndex = 4;
        // 
        // dgv
        // 
        this.dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
        this.dgv.Dock = DockStyle.Fill;
        this.dgv.Location = new Point(0, 0);
        this.dgv.Name = "dgv";
        this.dgv.RowTemplate.Height = 23;
        this.dgv.Size = new Size(635, 625);
        this.dgv.TabIndex = 1;
        // 
        // btn生成销售单
        // 
        this.btn生成销售单.Dock = DockStyle.Top;
        this.btn生成销售单.Location = new Point(3, 250);
        this.btn生成销售单.Name = "btn生成销售单";
        this.btn生成销售单.Size = new Size(352, 41);
        this.btn生成销售单.TabIndex = 4;
        this.btn生成销售单.Text = "生成销售单";
        this.btn生成销售单.UseVisualStyleBackColor = true;
        this.btn生成销售单.Click += new EventHandler(this.btn生成销售单_Click);
        // 
        // GroupBox1
        // 
        this.GroupBox1.Controls.Add(this.numericUpDown1);
        this.GroupBox1.Controls.Add(this.CheckBox过滤库存);
        this.GroupBox1.Controls.Add(this.Label1);
        this.GroupBox1.Dock = DockStyle.Top;
        this.GroupBox1.Location = new Point(3, 66);
        this.GroupBox1.Name = "GroupBox1";
        this.GroupBox1.Size = new Size(352, 184);
        this.GroupBox1.TabIndex = 3;
        this.GroupBox1.TabStop = false;
        this.GroupBox1.Text = "参数";
        // 
        // CheckBox过滤库存
        // 
        this.CheckBox过滤库存.AutoSize = true;
        this.CheckBox过滤库存.Location = new Point(50, 44);
        this.CheckBox过滤库存.Name = "CheckBox过滤库存";
        this.CheckBox过滤库存.Size = new Size(72, 16);
        this.CheckBox过滤库存.TabIndex = 2;
        this.CheckBox过滤库存.Text = "过滤库存";
        this.CheckBox过滤库存.UseVisualStyleBackColor = true;
        // 
        // Label1
        // 
        this.Label1.AutoSize = true;
        this.Label1.Location = new Point(53, 117);
        this.Label1.Name = "Label1";
        this.Label1.Size = new Size(29, 12);
        this.Label1.TabIndex = 0;
        this.Label1.Text = "金额";
        // 
        // FlowLayoutPanel1
        // 
        this.FlowLayoutPanel1.Controls.Add(this.btn添加商品);
        this.FlowLayoutPanel1.Controls.Add(this.btn删除);
        this.FlowLayoutPanel1.Dock = DockStyle.Top;
        this.FlowLayoutPanel1.Location = new Point(3, 3);
        this.FlowLayoutPanel1.Name = "FlowLayoutPanel1";
        this.FlowLayoutPanel1.Size = new Size(352, 63);
        this.FlowLayoutPanel1.TabIndex = 2;
        // 
        // btn添加商品
        // 
        this.btn添加商品.Location = new Point(3, 3);
        this.btn添加商品.Name = "btn添加商品";
        this.btn添加商品.Size = new Size(84, 41);
        this.btn添加商品.TabIndex = 2;
        this.btn添加商品.Text = "添加商品";
        this.btn添加商品.UseVisualStyleBackColor = true;
        this.btn添加商品.Click += new EventHandler(this.btn添加商品_Click);
        // 
        // btn删除
        // 
        this.btn删除.Location = new Point(93, 3);
        this.btn删除.Name = "btn删除";
        this.btn删除.Size = new Size(84, 41);
        this.btn删除.TabIndex = 3;
        this.btn删除.Text = "删除";
        this.btn删除.UseVisualStyleBackColor = true;
        this.btn删除.Click += new EventHandler(this.btn删除_Click);
        // 
        // numericUpDown1
        // 
        this.numericUpDown1.Location = new Point(111, 112);
        this.numericUpDown1.Maximum = new decimal(new int[] { 100000000, 0, 0, 0 });
        this.numericUpDown1.Name = "numericUpDown1";
        this.numericUpDown1.Size = new Size(120, 21);
        this.numericUpDown1.TabIndex = 3;
        this.numericUpDown1.TextAlign = HorizontalAlignment.Center;
        this.numericUpDown1.Value = new decimal(new int[] { 500, 0, 0, 0 });
        // 
        // Form商品销售模板
        // 
        this.AutoScaleDimensions = new SizeF(6F, 12F);
        this.AutoScaleMode = AutoScaleMode.Font;
        this.ClientSize = new Size(1003, 625);
        this.Controls.Add(this.SplitContainer1);
        this.Name = "Form商品销售模板";
        this.StartPosition = FormStartPosition.CenterScreen;
        this.Text = "商品销售模板";
        this.Load += new EventHandler(this.Form商品销售模板_Load);
        this.FormClosing += new FormClosingEventHandler(this.Form_Closing);
        this.SplitContainer1.Panel1.ResumeLayout(false);
        this.SplitContainer1.Panel2.ResumeLayout(false);
        ((ISupportInitialize)this.SplitContainer1).EndInit();
        this.SplitContainer1.ResumeLayout(false);
        ((ISupportInitialize)this.dgv).EndInit();
        this.GroupBox1.ResumeLayout(false);
        this.GroupBox1.PerformLayout();
        this.FlowLayoutPanel1.ResumeLayout(false);
        ((ISupportInitialize)this.numericUpDown1).EndInit();
        this.ResumeLayout(false);
    }
}

/// <summary>
/// Supplies the random pick used by the generate button.
/// </summary>
public static class ListExtensions
{
    /// <summary>
    /// A single static Random is shared by every call to PickRandom.
    /// </summary>
    private static Random rnd = new Random();
    public static T PickRandom<T>(this IList<T> source)
    {
        // Next(Count) returns a value from 0 to Count-1. For an empty list it returns 0, and
        // indexing throws.
        int index = rnd.Next(source.Count);
        return source[index];
    }
}
