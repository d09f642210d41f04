/*
 * Builds a tabbed settings editor in which local settings get one tab per settings group and
 * roaming settings share a single tab. Each tab holds a FlowLayoutPanel that is kept in Flps and
 * tagged with the tab's name. Its controls are generated on a background task after a short delay
 * and created on the UI thread through Invoke. The search box filters the panel that matches the
 * selected tab, and switching tabs reapplies the filter. The save button, visible only on the
 * roaming tab, copies local settings to the roaming table after a confirmation code is entered.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using System.Windows.Forms;

using static DORVOLIO.Services.Connector;
using static DORVOLIO.Enums;
using DORVOLIO.Extensions;
using DORVOLIO.i18n;
using DORVOLIO.Services;
using DORVOLIO.Services.Abstractions;

using FontAwesome.Sharp;

#pragma warning disable CS0169, CS0414, SYSLIB0014, IDE0044, IDE1006
namespace DORVOLIO.Winforms
{
    public partial class UcLocalSettings : BaseDI
    {
        public UcLocalSettings(IServiceProvider serviceProvider) : base(serviceProvider)
        {
            InitializeComponent();
            SearchBox.TextChanged += SearchBox_TextChanged;
            SearchBox.KeyDown += SearchBox_KeyDown;
            TabControl1.SelectedIndexChanged += TabControl1_SelectedIndexChanged;
            btnSave.Click += (s, e) => {
                var input = new InputDialog().ShowNumberInputDialog(0, "确认码", "请输入确认码 101");
                // Only a successful dialog that returns exactly 101 proceeds; cancelling or
                // entering any other number does nothing.
                if ((input.Success, input.Value) == (true, 101))
                {
                    var result = _appSettingAPIDataService.SaveLocalSettingsToRoaming(_公共.appSetting);
                    // A returned value above 1 is reported as success and shown as the record ID;
                    // anything else shows the failure message.
                    if (result > 1)
                        MessageBox.Show($"本地设置已成功存入漫游设置表。ID:{result}", "提示", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                    else
                        MessageBox.Show($"存入漫游设置表失败，请稍后重试。", "错误", MessageBoxButtons.OK, MessageBoxIcon.Hand);
                }
            };
        }

        #region 获取设置

        public void 绑定本地设置()
        {
            var isFrist = true;

            TabControl1.SuspendLayout();

            var ds = _公共.appSetting;
            var settings = _reportService.GetWinformConfig();

            TabPage tp = null;
            // Settings are grouped by 设置分组, and each group becomes one tab whose localized name
            // serves as both its text and its Tag.
            foreach (var item in settings.GroupBy(x => x.设置分组).ToList())
            {
                var name = item.First().设置分组.ToString().ToI18nText();
                tp = new TabPage
                {
                    Text = name,
                    BackColor = Color.White,
                    AutoScroll = true,
                    Height = 1300.ToRealDpi(),
                    Tag = name
                };
                var cacheKey = $"Get本地设置_{name}_{Thread.CurrentThread.CurrentUICulture.Name}";
                // The panel gets the same tag as its tab, which is how the search handler finds
                // the panel for the selected tab.
                var flp = AddFlp(name);

                // This value is copied on each iteration so that each ShowData sees whether its
                // own group was first, rather than the later value of isFrist.
                var first = isFrist;
                async Task ShowData()
                {
                    // The first tab waits 100 ms in total and later tabs wait 300 ms, so the first
                    // tab fills before the others start.
                    if (!first)
                        await Task.Delay(200);

                    await Task.Delay(100);

                    // Controls must be created on the UI thread, so the work started by Task.Run
                    // is marshalled back through Invoke.
                    Invoke(() =>
                    {
                        flp.SuspendLayout();
                        var i = 1;

                        foreach (var setting in item)
                        {
                            // i gives each setting its running position within the group, starting
                            // at 1.
                            flp.GenCtrlsFlp(ds, setting, i, _公共.appSetting.DisplayFunctionNumber);
                            i++;
                        }

                        flp.TransTitleForeachPanelControls();
                        flp.ResumeLayout();
                    });
                }

                // The task is not awaited: the method returns once the empty tabs are added, and
                // their contents appear as each task finishes.
                Task.Run(ShowData);
                Flps.Add(flp);
                tp.Controls.Add(flp);
                TabControl1.Controls.Add(tp);

                if (isFrist)
                    isFrist = false;
            }

            TabControl1.ResumeLayout();
        }

        public void 绑定漫游设置()
        {
            var isFrist = true;

            TabControl1.SuspendLayout();

            var ds = _appSettingAPIDataService.AppSettingAPI_461;
            var settings = _reportService.GetAppSetting461Config(ds);

            var name = "漫游";
            var tp = new TabPage
            {
                Text = name,
                BackColor = Color.White,
                AutoScroll = true,
                Tag = name,
                Dock = DockStyle.Fill
            };
            var flp = AddFlp(name);

            // Each roaming setting schedules its own delayed generation into the single shared
            // panel, passing false where local settings pass DisplayFunctionNumber.
            foreach (var item in settings)
            {
                var catName = item.设置分组.ToString().ToI18nText();
                var cacheKey = $"Get漫游设置_{catName}_{Thread.CurrentThread.CurrentUICulture.Name}";

                var first = isFrist;
                async Task ShowData()
                {
                    if (!first)
                        await Task.Delay(200);

                    await Task.Delay(100);

                    Invoke(() =>
                    {
                        flp.SuspendLayout();
                        var i = 1;

                        flp.GenCtrlsFlp(ds, item, i, false);
                        i++;

                        flp.TransTitleForeachPanelControls();
                        flp.ResumeLayout();
                    });
                }

                Task.Run(ShowData);
                Flps.Add(flp);
                tp.Controls.Add(flp);

                if (isFrist)
                    isFrist = false;
            }

            TabControl1.Controls.Add(tp);

            TabControl1.ResumeLayout();
        }

        #endregion


        private void SearchBox_TextChanged(object sender, EventArgs e)
        {
            var search = SearchBox.Text.Trim();
            // The selected tab's tag picks the panel, because each tab and its panel share the
            // same tag.
            var tag = TabControl1.SelectedTab!.Tag;

            var flpItem = Flps.FirstOrDefault(x => x.Tag.Equals(tag));
            if (flpItem != null)
            {
                flpItem.SuspendLayout();

                foreach (Control item in flpItem.Controls)
                {
                    // Controls named with the "group_" prefix are group containers. Their first
                    // child holds the actual setting controls, which are filtered one by one.
                    if (item.Name.StartsWith("group_") && item.HasChildren)
                    {
                        var groupFml = item.Controls[0];
                        groupFml.SuspendLayout();

                        foreach (Control groupCtrl in groupFml.Controls)
                        {
                            groupCtrl.Visible = FilterControlBySearch(search, groupCtrl);
                        }
                        var visibleControls = groupFml.Controls.OfType<Control>().Where(a => a.Visible);

                        // A group with no matching controls collapses to height 0. Otherwise its
                        // height is (visible count + 2) × DPI-scaled BaseHeight × 1.13, so 3
                        // visible controls give 5 × BaseHeight × 1.13.
                        item.Height = visibleControls.Count() == 0 ? 0 : ((visibleControls.Count() + 2) * CtrlExtensions.BaseHeight.ToRealDpi() * 1.13).ToInt();                       
                        groupFml.ResumeLayout();
                    }
                    else
                    {
                        item.Visible = FilterControlBySearch(search, item);
                    }
                }

                flpItem.ResumeLayout();
            }
        }

        /// <summary>
        /// An empty search matches every control. Otherwise a control matches on a case-insensitive
        /// substring of its Name, Text or Tag text; a null member gives a null comparison, which
        /// counts as no match.
        /// </summary>
        private static bool FilterControlBySearch(string search, Control ctrl) =>
            string.IsNullOrEmpty(search)
            || ctrl.Name?.IndexOf(search, StringComparison.OrdinalIgnoreCase) >= 0
            || ctrl.Text?.IndexOf(search, StringComparison.OrdinalIgnoreCase) >= 0
            || ctrl.Tag?.ToString()?.IndexOf(search, StringComparison.OrdinalIgnoreCase) >= 0;

        private FlowLayoutPanel AddFlp(string tag, int top = 10)
        {
            // Left, right and bottom padding are 10 DPI-scaled units, and the top padding defaults
            // to 10.
            var flp = new FlowLayoutPanel
            {
                Dock = DockStyle.Fill,
                FlowDirection = FlowDirection.LeftToRight,
                Tag = tag,
                AutoScroll = true,
                AutoSize = true,
                Padding = new(10.ToRealDpi(), top.ToRealDpi(), 10.ToRealDpi(), 10.ToRealDpi())
            };
            return flp;
        }

        private void SearchBox_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Escape)
                SearchBox.Text = string.Empty;
        }

        private void TabControl1_SelectedIndexChanged(object sender, EventArgs e)
        {
            // The current search is reapplied to the newly selected tab, because each filter pass
            // touches only one panel.
            SearchBox_TextChanged(null, null);
            // The save button shows only on the tab tagged "漫游", which is the one built by 绑定漫游设置.
            btnSave.Visible = TabControl1.SelectedTab!.Tag.ToString() == "漫游";
        }
    }
}
