/*
 * Shows a customer-facing order display on the second monitor. It has a read-only grid of order
 * lines, a total label and, when a picture folder holds images, a rotating picture panel. Content
 * arrives only through three Messenger tokens registered in the constructor. They add or replace a
 * single line, reload the whole list, or set or reset the total. Load fills ImageList through
 * getPics and then starts a background loop that posts 设置图片显示 to the UI thread at a fixed
 * interval. Closing unregisters the messages and cancels that loop, and Dispose frees the loaded
 * bitmaps.
 */
using DORVOLIO.API;
using DORVOLIO.Helpers;
using DORVOLIO.i18n;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services;
using Microsoft.Extensions.DependencyInjection;
using RookieControls;
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// 外屏显示窗口
    /// </summary>
    public partial class Form外屏 : FormBase, Services.ServiceCollectionExtension.ITransientDependency
    {
        // 绑定数据源，用于更新订单明细显示
        private BindingList<OrderDetailsDsp> ItemList { get; set; } = new BindingList<OrderDetailsDsp>();

        // 自动刷新取消令牌，控制后台任务
        private CancellationTokenSource AutoRefreshCancelTokenSource { get; set; }

        /// <summary>
        /// 初始化外屏窗体
        /// </summary>
        /// <param name="公共">全局配置服务</param>
        public Form外屏(GlobalValue 公共)
        {
            this.公共 = 公共;
            AdditionalMultilingualMenu = false;
            InitializeComponent();

            //注册消息事件
            // 接收订单明细数据
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Register<OrderDetailsDsp>(this,
                "Messenger外屏3", (OrderDetailsDsp message) =>
                {
                    // A line whose ID is already listed is removed and then added again. An update
                    // therefore replaces the row and moves it to the bottom instead of making a
                    // duplicate row.
                    try
                    {
                        var item = ItemList.FirstOrDefault(x => x.ID == message.ID);
                        if (item != null)
                        {
                            ItemList.Remove(item);
                        }
                        // Quantity is text, so the multiplier sign is appended for display: a
                        // Quantity of "3" is shown as "3x". The incoming object itself is changed.
                        message.Quantity = $"{message.Quantity}x";
                        ItemList.Add(message);
                        // After Add the newest row is always last, so RowCount is at least 1 here.
                        // Scrolling to RowCount - 1 keeps that newest row in view.
                        dgv.FirstDisplayedScrollingRowIndex= dgv.RowCount - 1;
                    }
                    catch (Exception ex)
                    {
                        MessageBox.Show(ex.Message, "Error");

                    }
                });

            // 清空并重置明细列表
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Register<List<OrderDetailsDsp>>(this,
                "Messenger外屏3重置表格", (list) =>
                {
                    // Replaces the entire list. Each entry gets the same "x" suffix as a single
                    // update, and an entry that throws is reported and skipped while the rest
                    // still load.
                    ItemList.Clear();
                    foreach (var r in list)
                    {
                        try
                        {
                            r.Quantity = $"{r.Quantity}x";
                            ItemList.Add(r);
                        }
                        catch (Exception ex)
                        {
                            MessageBox.Show(ex.Message, "Error");
                        }
                    }
                    // The scroll is guarded because an empty list leaves no row to scroll to.
                    if (dgv.RowCount > 0)
                    {
                        dgv.FirstDisplayedScrollingRowIndex = dgv.RowCount - 1;
                    }
                });

            // 更新总金额或清空
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Register<string>(this,
                "Messenger外屏3合计", (message) =>
                {
                    try
                    {
                        // The literal "RESET" clears both the lines and the total. Any other
                        // string is shown unchanged as the total text.
                        if (message == "RESET")// 全部订单重置
                        {
                            ItemList.Clear();
                            LabelTotal.Text = string.Empty;
                        }
                        else
                        {
                            LabelTotal.Text = message;
                        }
                    }
                    catch (Exception ex)
                    {

                        MessageBox.Show(ex.Message, "Error");
                    }
                });

        }

        /// <summary>
        /// 窗口关闭时注销消息
        /// </summary>
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            // Unregistering stops the three handlers from touching this form's controls after it
            // closes.
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Unregister(this);
            // The field is cleared before Cancel so the background loop, which re-reads the field
            // on each pass, sees null and stops. Any further Delay then gets an already cancelled
            // token, and the local copy is still cancelled and disposed.
            var cts = AutoRefreshCancelTokenSource;
            AutoRefreshCancelTokenSource = null;
            cts?.Cancel();
            cts?.Dispose();
        }

        /// <summary>
        /// 外屏加载时的初始化操作
        /// </summary>
        private void Form外屏_Load(object sender, EventArgs e)
        {
            // 将表单移动到第二显示器
            this.ShowOnMonitor2();

            CtrlAddHandler(LabelTotal);
            CtrlAddHandler(dgv);

            // 设置 DataGridView 列格式与样式
            dgv.GenDgvEdit(
                null,
                new string[] { "ProductName|150|||Left", "Quantity|30",
            "UnitPrice|40|||Right"},
                autoSizeColumnsMode: DataGridViewAutoSizeColumnsMode.Fill,
                fillWeight: 1,
                rowHeadersWidth: 40,
                selectionMode: DataGridViewSelectionMode.ColumnHeaderSelect,
                isFirstLoad: IsFirstLoad,
                dataSource: ItemList
            );

            dgv.ReadOnly = true;
            dgv.ColumnHeadersVisible = false;

            // IsFirstLoad is handed to GenDgvEdit above and then cleared, so a later Load passes
            // false.
            IsFirstLoad = false;
            // 设置最小宽度约束
            // 设置图片窗口的最小宽度，防止配置错误导致布局异常
            if (公共.appSetting.DSP2minitorConfigSplit < 200)
            {
                公共.appSetting.DSP2minitorConfigSplit = 200;
            }

            // getPics must run first, because the picture panel and the refresh loop are set up
            // only when it found images.
            getPics();  // 加载图片
            // 若存在图片，则启动自动刷新任务
            if (ImageList.Count > 0)
            {
                // When the folder is missing or holds no readable image, the picture panel stays
                // hidden as the designer left it.
                pictureBox1.Visible = true;
                pictureBox1.Width = 公共.appSetting.DSP2minitorConfigSplit;
                AutoRefreshCancelTokenSource = new CancellationTokenSource();
                // The loop runs on a pool thread and uses BeginInvoke to change pictureBox1 on the
                // UI thread. It shows an image and then waits DSP2minitorConfigPicTick seconds; a
                // tick of 5 gives a 5000 ms pause between images.
                Task.Run(async () =>
                {
                    try
                    {
                        // The null-conditional gives null once the field is cleared, and ?? false
                        // then ends the loop.
                        while (!AutoRefreshCancelTokenSource?.IsCancellationRequested ?? false)
                        {
                            this.BeginInvoke(new Action(设置图片显示));
                            // Cancelling makes Delay throw TaskCanceledException, which is caught
                            // below as the normal way out.
                            await Task.Delay(公共.appSetting.DSP2minitorConfigPicTick * 1000, AutoRefreshCancelTokenSource?.Token ?? new CancellationToken(true));
                        }
                    }
                    catch (TaskCanceledException)
                    {
                        //忽略
                    }
                    catch (Exception ex)
                    {
                        // Any other failure is written to the console and the field is cleared,
                        // which leaves the form with no live refresh source.
                        Console.WriteLine(ex);
                        AutoRefreshCancelTokenSource = null;
                    }

                });
            }


        }


        // 图片轮播索引
        private int filescount = 0;
        // 存储已加载的图片
        private ArrayList ImageList = new ArrayList();

        /// <summary>
        /// 设置展示的广告图片
        /// </summary>
        private void 设置图片显示()
        {
            try
            {
                if (ImageList.Count == 0)
                {
                    return;
                }
                // filescount wraps back to 0 when it reaches the count, so with 3 images the order
                // is 0, 1, 2, 0, 1. Errors are swallowed so the refresh loop keeps calling.
                if (filescount == ImageList.Count)
                {
                    filescount = 0;
                }
                // The bitmap stays owned by ImageList and the picture box only references it. That
                // is why Dispose clears pictureBox1.Image before disposing the list.
                pictureBox1.Image = (Image)ImageList[filescount]; 
                filescount++;
            }
            catch
            {
            }
        }

        /// <summary>
        /// 加载图片目录中所有图片
        /// </summary>
        internal void getPics()
        {

            // Only a non-blank path to an existing directory is scanned, and only its top level.
            // Any other setting leaves ImageList as it was.
            if (!string.IsNullOrWhiteSpace(公共.appSetting.DSP2minitorConfigPicDir)
                && Directory.Exists(公共.appSetting.DSP2minitorConfigPicDir))
            {
                try
                {
                    // 清理资源，防止文件占用或生成问题
                    int c = 0;
                    // EndsWith ignores case, so a file named "A.JPG" is picked up too.
                    var ImageFileNames = Directory.GetFiles(公共.appSetting.DSP2minitorConfigPicDir + "\\", "*.*", SearchOption.TopDirectoryOnly)
                        .Where(s => s.EndsWith(".bmp", StringComparison.OrdinalIgnoreCase) || s.EndsWith(".png", StringComparison.OrdinalIgnoreCase) || s.EndsWith(".jpg", StringComparison.OrdinalIgnoreCase) || s.EndsWith(".gif", StringComparison.OrdinalIgnoreCase));

                    // A fresh list replaces the old one before loading, so repeated calls do not
                    // pile up images.
                    ImageList = new ArrayList();
                    GC.Collect();
                    foreach (var imageFilePath in ImageFileNames)
                    {
                        // 打开文件里面的数据
                        FileStream fs;
                        try
                        {
                            // A file that cannot be opened is skipped, and the scan goes on.
                            fs = new FileStream(imageFilePath, FileMode.Open, FileAccess.Read);
                        }
                        catch
                        {
                            continue;
                        }
                        // 存储图片
                        try
                        {
                            // The decoded image is copied into a new Bitmap and the decoded one is
                            // disposed. The list then does not depend on the stream, which is
                            // closed below so the file can be changed.
                            using (Image img = Image.FromStream(fs))
                            {
                                ImageList.Add(new Bitmap(img));
                            }
                            // c counts only successful loads, and the check comes after the Add.
                            // Loading stops after the 101st image: c reaches 101 and passes c >
                            // 100. The stream is disposed here because the break skips the closing
                            // lines below.
                            c++;
                            if (c > 100)
                            {
                                fs.Dispose();
                                break;
                            }
                        }
                        catch
                        {
                        }
                        // Reached after both a successful and a failed decode, since the catch
                        // above swallows decode errors.
                        fs.Flush();
                        // 关闭文件
                        fs.Close();
                        // 释放内存,要不然你不能修改图片所在的文件夹
                        fs.Dispose();
                    }


                }
                catch
                {
                }
            }

        }

        /// <summary>
        /// 切换全屏与窗口化
        /// </summary>
        private void LabelTotal_Click(object sender, EventArgs e)
        {
            // Switches between a maximised borderless display and a normal sizable window. The
            // config button is shown only in windowed mode.
            if (this.WindowState == FormWindowState.Normal)
            {
                //将窗口最大化显示
                this.WindowState = FormWindowState.Maximized;
                //去掉窗口的标题栏
                this.FormBorderStyle = FormBorderStyle.None;
                btnConfig.Visible = false;
            }
            else
            {
                btnConfig.Visible = true;
                this.WindowState = FormWindowState.Normal;
                this.FormBorderStyle = FormBorderStyle.Sizable;

            }
        }

        /// <summary>
        /// 打开设置窗口
        /// </summary>
        private void btnConfig_Click(object sender, EventArgs e)
        {
            // Only sends true on the "Messenger外屏设置" token; opening the settings window is left to
            // whatever registered for that token.
            GalaSoft.MvvmLight.Messaging.Messenger.Default.Send<bool>(true, "Messenger外屏设置");
        }
    }


    partial class Form外屏
    {
        internal DataGridView dgv;
        internal Label LabelTotal;
        private PictureBox pictureBox1;
        private FontAwesome.Sharp.IconSplitButton iconSplitButton1;
        private RoundButton btnConfig;

        /// <summary>
        /// 必需的设计器变量。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            if (disposing)
            {
                // The image reference is cleared before the bitmaps in ImageList are disposed, so
                // the picture box holds no disposed image.
                pictureBox1.Image = null;
                foreach (Image img in ImageList) img.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows 窗体设计器生成的代码

        /// <summary>
        /// 设计器支持所需的方法 - 不要修改
        /// 使用代码编辑器修改此方法的内容。
        /// </summary>
        private void InitializeComponent()
        {
            DataGridViewCellStyle dataGridViewCellStyle1 = new DataGridViewCellStyle();
            DataGridViewCellStyle dataGridViewCellStyle2 = new DataGridViewCellStyle();
            DataGridViewCellStyle dataGridViewCellStyle3 = new DataGridViewCellStyle();
            DataGridViewCellStyle dataGridViewCellStyle5 = new DataGridViewCellStyle();
            dgv = new DataGridView();
            LabelTotal = new Label();
            pictureBox1 = new PictureBox();
            iconSplitButton1 = new FontAwesome.Sharp.IconSplitButton();
            btnConfig = new RoundButton();
            ((System.ComponentModel.ISupportInitialize)dgv).BeginInit();
            ((System.ComponentModel.ISupportInitialize)pictureBox1).BeginInit();
            this.SuspendLayout();
            // 
            // dgv
            // 
            dgv.AllowUserToAddRows = false;
            dgv.AllowUserToDeleteRows = false;
            dgv.AllowUserToResizeColumns = false;
            dgv.AllowUserToResizeRows = false;
            dataGridViewCellStyle1.WrapMode = DataGridViewTriState.False;
            dgv.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1;
            dgv.BackgroundColor = SystemColors.Control;
            dgv.CellBorderStyle = DataGridViewCellBorderStyle.None;
            dataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle2.BackColor = SystemColors.Control;
            dataGridViewCellStyle2.Font = new Font("Arial Narrow", 18F, FontStyle.Regular, GraphicsUnit.Point, 0);
            dataGridViewCellStyle2.ForeColor = Color.SeaGreen;
            dataGridViewCellStyle2.SelectionBackColor = SystemColors.Control;
            dataGridViewCellStyle2.SelectionForeColor = Color.SeaGreen;
            dataGridViewCellStyle2.WrapMode = DataGridViewTriState.True;
            dgv.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle2;
            dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dgv.ColumnHeadersVisible = false;
            dataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = SystemColors.Control;
            dataGridViewCellStyle3.Font = new Font("Arial Narrow", 24F, FontStyle.Regular, GraphicsUnit.Point, 0);
            dataGridViewCellStyle3.ForeColor = Color.SeaGreen;
            dataGridViewCellStyle3.SelectionBackColor = SystemColors.Control;
            dataGridViewCellStyle3.SelectionForeColor = Color.SeaGreen;
            dataGridViewCellStyle3.WrapMode = DataGridViewTriState.False;
            dgv.DefaultCellStyle = dataGridViewCellStyle3;
            dgv.Dock = DockStyle.Fill;
            dgv.Location = new Point(331, 0);
            dgv.Name = "dgv";
            dgv.ReadOnly = true;
            dataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle5.BackColor = SystemColors.Control;
            dataGridViewCellStyle5.Font = new Font("Arial Narrow", 18F, FontStyle.Regular, GraphicsUnit.Point, 0);
            dataGridViewCellStyle5.ForeColor = SystemColors.WindowText;
            dataGridViewCellStyle5.SelectionBackColor = SystemColors.Highlight;
            dataGridViewCellStyle5.SelectionForeColor = SystemColors.HighlightText;
            dataGridViewCellStyle5.WrapMode = DataGridViewTriState.False;
            dgv.RowHeadersDefaultCellStyle = dataGridViewCellStyle5;
            dgv.RowHeadersVisible = false;
            dgv.RowTemplate.Height = 23;
            dgv.ScrollBars = ScrollBars.None;
            dgv.Size = new Size(477, 528);
            dgv.TabIndex = 2;
            // 
            // LabelTotal
            // 
            LabelTotal.Dock = DockStyle.Bottom;
            LabelTotal.Font = new Font("Arial", 36F, FontStyle.Bold, GraphicsUnit.Point, 0);
            LabelTotal.ForeColor = Color.SeaGreen;
            LabelTotal.Location = new Point(331, 528);
            LabelTotal.Name = "LabelTotal";
            LabelTotal.Padding = new Padding(0, 0, 20, 0);
            LabelTotal.Size = new Size(477, 135);
            LabelTotal.TabIndex = 3;
            LabelTotal.Text = "Total: 0.00";
            LabelTotal.TextAlign = ContentAlignment.MiddleCenter;
            LabelTotal.Click += LabelTotal_Click;
            // 
            // pictureBox1
            // 
            pictureBox1.Dock = DockStyle.Left;
            pictureBox1.Location = new Point(0, 0);
            pictureBox1.Name = "pictureBox1";
            pictureBox1.Size = new Size(331, 663);
            pictureBox1.SizeMode = PictureBoxSizeMode.StretchImage;
            pictureBox1.TabIndex = 4;
            pictureBox1.TabStop = false;
            pictureBox1.Visible = false;
            // 
            // iconSplitButton1
            // 
            iconSplitButton1.Flip = FontAwesome.Sharp.FlipOrientation.Normal;
            iconSplitButton1.IconChar = FontAwesome.Sharp.IconChar.None;
            iconSplitButton1.IconColor = Color.Black;
            iconSplitButton1.IconFont = FontAwesome.Sharp.IconFont.Auto;
            iconSplitButton1.IconSize = 48;
            iconSplitButton1.Name = "iconSplitButton1";
            iconSplitButton1.Rotation = 0D;
            iconSplitButton1.Size = new Size(23, 23);
            iconSplitButton1.Text = "iconSplitButton1";
            // 
            // btnConfig
            // 
            btnConfig.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            btnConfig.Location = new Point(739, 617);
            btnConfig.Name = "btnConfig";
            btnConfig.Size = new Size(59, 31);
            btnConfig.TabIndex = 5;
            btnConfig.Text = "设置";
            btnConfig.UseVisualStyleBackColor = true;
            btnConfig.Visible = false;
            btnConfig.Click += btnConfig_Click;
            // 
            // Form外屏
            // 
            AutoScaleDimensions = new SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(808, 663);
            Controls.Add(dgv);
            Controls.Add(btnConfig);
            Controls.Add(LabelTotal);
            Controls.Add(pictureBox1);
            Cursor = Cursors.Hand;
            DoubleBuffered = true;
            FormBorderStyle = FormBorderStyle.None;
            Name = "Form外屏";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Lista de compra";
            FormClosing += Form_Closing;
            Load += Form外屏_Load;
            ((System.ComponentModel.ISupportInitialize)dgv).EndInit();
            ((System.ComponentModel.ISupportInitialize)pictureBox1).EndInit();
            ResumeLayout(false);
        }

        #endregion
    }
}
