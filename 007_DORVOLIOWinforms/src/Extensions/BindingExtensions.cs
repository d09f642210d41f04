/*
 * Extension methods that attach WinForms data bindings to controls and build small settings panels
 * from code. Each binding helper picks a control property and forwards to one central routine.
 * That routine uses the settings object resolved from the static ServiceProvider when no source is
 * given, writes the member's display name into the control's Text or Tag, and then adds the
 * binding. The builder methods create a checkbox, a labelled text box or a titled combo box, add
 * it to a container and bind it through those helpers; they can run inside the action given to
 * AddControl, which supplies the FlowLayoutPanel. ServiceProvider must be assigned before any call
 * that relies on the settings fallback.
 */
using DORVOLIO.Extensions;
using DORVOLIO.Services;
using BootstrapBlazor.Components;
using Microsoft.Extensions.DependencyInjection;
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using static DORVOLIO.Enums;
using ComboBox = System.Windows.Forms.ComboBox;
using Control = System.Windows.Forms.Control;
using Panel = System.Windows.Forms.Panel;
using TextBox = System.Windows.Forms.TextBox;

namespace DORVOLIO.Winforms.Extensions
{
    public static class BindingExtensions
    {
        /// <summary>
        /// 设置项文本绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项String(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, bool formattingEnabled = false)
        {
            // Differs from the Numeric variant only in its formattingEnabled default, which is
            // false here.
            绑定设置项(ctrl, dataMember, propertyName绑定.Text, dataSource, updateMode, formattingEnabled);
        }

        public static void 绑定设置项Numeric(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, bool formattingEnabled = true)
        {
            // Binds Text like the String variant but defaults formattingEnabled to true, so the
            // Binding formats and parses between the member's type and the text.
            绑定设置项(ctrl, dataMember, propertyName绑定.Text, dataSource, updateMode, formattingEnabled);
        }

        /// <summary>
        /// 设置项布尔绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项Bool(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // Checked binding without formatting; under the settings fallback the central routine
            // also puts the display name into the control's Text.
            绑定设置项(ctrl, dataMember, propertyName绑定.Checked, dataSource, updateMode);
        }

        /// <summary>
        /// numericUpDown1 需要加这个绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项NumericUpDown(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // Identical call to 绑定设置项Value; both bind the control's Value property.
            绑定设置项(ctrl, dataMember, propertyName绑定.Value, dataSource, updateMode);
        }

        /// <summary>
        /// 设置项数值绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项Value(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, propertyName绑定.Value, dataSource, updateMode);
        }

        /// <summary>
        /// 下拉菜单值绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项SelectedValue(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // Binds SelectedValue, which follows the ValueMember of the items, not the item object
            // itself.
            绑定设置项(ctrl, dataMember, propertyName绑定.SelectedValue, dataSource, updateMode);
        }

        /// <summary>
        /// 更改已选择项绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项SelectedIndex(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // Binds the numeric position of the selection, so the member holds an index into the
            // item list.
            绑定设置项(ctrl, dataMember, propertyName绑定.SelectedIndex, dataSource, updateMode);
        }

        /// <summary>
        /// 多选项的默认已勾选列表绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项SelectedItem(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // Binds the selected item object itself, so the member must hold something comparable
            // with the list items.
            绑定设置项(ctrl, dataMember, propertyName绑定.SelectedItem, dataSource, updateMode);
        }

        /// <summary>
        /// 下拉列表多选的必须要选择绑定
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项ComboBoxSelectedItem(this ComboBox ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, List<SelectedItem> comboBoxdataSource = null, bool autoLostFocus = false)
        {
            // The items are loaded before the binding is added, because setting DataSource changes
            // the selection and would otherwise do so under a live binding.
            ctrl.DataSource = comboBoxdataSource;
            // SelectedItem exposes Text and Value, so the list shows each item's Text and
            // SelectedValue yields its Value.
            ctrl.DisplayMember = "Text";
            ctrl.ValueMember = "Value";
            绑定设置项(ctrl, dataMember, propertyName绑定.SelectedItem, dataSource, updateMode);
            if (autoLostFocus == true)
            {
                // 在下拉框值改变后，让下拉菜单失去焦点
                ctrl.SelectedIndexChanged += (s, e) =>
                {
                    try
                    {
                        bool moved = false;
                        // Focuses the first other control in the parent's collection order, not
                        // necessarily the nearest one; moved is set even if Focus returns false. A
                        // null Parent throws here and the catch below drops it.
                        foreach (Control item in ctrl.Parent.Controls)
                        {
                            if (item != ctrl)
                            {
                                item.Focus();
                                moved = true;
                                break;
                            }
                        }
                        // With no sibling in the parent, the next control in the form's tab
                        // order takes focus instead.
                        if (!moved)
                        {
                            // Example: in the GroupBox built by the SelectedItem-list 添加下拉框 the
                            // combo box is the only child, so this call runs with tab stops only,
                            // nested controls included and wrap-around on.
                            ctrl.FindForm()?.SelectNextControl(ctrl, true, true, true, true);
                        }
                    }
                    catch (Exception)
                    {
                    }

                };
            }

        }

        /// <summary>
        /// 设置项1/0转Checked 实现。0=int=false,1=int=true
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定设置项IntToBool(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // formattingEnabled is true so the Binding converts between the int member and the
            // bool Checked property instead of requiring matching types.
            绑定设置项(ctrl, dataMember, propertyName绑定.Checked, dataSource, updateMode, true);
        }

        /// <summary>
        /// 绑定控件
        /// </summary>
        /// <param name="ctrl"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="updateMode"></param>
        public static void 绑定DataSource(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            // The trailing true is formattingEnabled, not getDisplayName; the control's own
            // DataSource property is bound to the member.
            绑定设置项(ctrl, dataMember, propertyName绑定.DataSource, dataSource, updateMode, true);
        }

        /// <summary>
        /// Shared by every method here; only the settings fallback and 添加文本框 read it, and nothing
        /// in this class assigns it.
        /// </summary>
        public static ServiceProvider ServiceProvider { get; set; }

        public static void 绑定设置项(this Control ctrl
        , string dataMember,
        propertyName绑定 propertyName = propertyName绑定.Checked
        , object dataSource = null
        , DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged
        , bool formattingEnabled = false
        , bool getDisplayName = false
        )
        {
            // Any exception, including the null-provider one thrown below, is caught and
            // discarded, so a failed call leaves the control unbound with no error reported.
            try
            {
                // A null source means the member is a property of the application settings, and
                // its display name is looked up there.
                if (dataSource == null)
                {
                    if (ServiceProvider == null)
                    {
                        throw new Exception("ServiceProvider is null");
                    }
                    GlobalValue globalValue = ServiceProvider.GetRequiredService<GlobalValue>();
                    dataSource = globalValue.appSetting;
                    // 默认会认为和appSetting-dataMember名称一致，绑定显示名称
                    if (propertyName == propertyName绑定.Checked)
                    {
                        // Controls bound on Checked show the display name as their caption; the
                        // current Text is passed to the lookup as its second argument.
                        ctrl.Text = globalValue.appSetting.GetDisplayNameI(dataMember, ctrl.Text);
                    }
                    else
                    {
                        // 将数据存储在tag中
                        ctrl.Tag = globalValue.appSetting.GetDisplayNameI(dataMember, ctrl.Text);
                    }
                }
                else
                {// 如果不设置appSetting.可自主选择设置object.其中label文本 = object.dataMember.DisplayName值，textbox绑定此对象dataMember值
                    // With a caller source, the caption is replaced only when getDisplayName is
                    // requested; otherwise Text and Tag stay untouched.
                    if (getDisplayName)
                    {
                        ctrl.Text = dataSource.GetDisplayNameI(dataMember, ctrl.Text);
                    }
                }
                // The enum member's name is used as the property name, so each member of
                // propertyName绑定 must match a property of the control; a mismatch throws and is
                // swallowed by the catch.
                ctrl.DataBindings.Add(propertyName.ToString(), dataSource, dataMember, formattingEnabled, updateMode);
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// 创建容器，20240627
        /// </summary>
        public static System.Windows.Forms.FlowLayoutPanel AddControl(this System.Windows.Forms.Control mainControl, Action<System.Windows.Forms.FlowLayoutPanel> action)
        {
            // The panel fills its host and stacks children top to bottom, scrolling when they
            // exceed the visible height.
            var flp = new System.Windows.Forms.FlowLayoutPanel
            {
                Margin = new System.Windows.Forms.Padding(60),
                FlowDirection = System.Windows.Forms.FlowDirection.TopDown,
                AutoScroll = true,
                Dock = System.Windows.Forms.DockStyle.Fill,
            };
            // 初始化CheckBox...添加到控件
            action(flp);
            mainControl.Controls.Add(flp);
            // Docking runs in reverse z-order, so bringing the Fill panel to the front lets it
            // take only the space left by siblings docked to an edge.
            flp.BringToFront();
            return flp;
        }

        /// <summary>
        /// 添加选择框，多选
        /// </summary>
        /// <param name="flp"></param>
        /// <returns></returns>
        public static System.Windows.Forms.CheckBox 添加复选框(this System.Windows.Forms.Control flp, string dataMember, object dataSource = null, bool getDisplayName = true)
        {
            // The name is derived from dataMember, so two checkboxes for the same member in one
            // container get equal names.
            var ctrl = new System.Windows.Forms.CheckBox
            {
                Name = "CheckBox_" + dataMember,
                AutoSize = true,
            };
            flp.Controls.Add(ctrl);
            // The box is in its container before binding; with a null source its caption comes
            // from the settings whatever getDisplayName says, and with a caller source only when
            // getDisplayName is true.
            绑定设置项(ctrl, dataMember, propertyName绑定.Checked, dataSource, getDisplayName: getDisplayName);
            return ctrl;
        }

        /// <summary>
        /// 添加文本框；20240630
        /// </summary>
        /// <param name="flp"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <returns></returns>
        public static System.Windows.Forms.Panel 添加文本框(this System.Windows.Forms.Control flp, string dataMember, object dataSource = null, bool getDisplayName = true)
        {
            // Resolves the settings even when dataSource is supplied, because the label text
            // comes from the application settings unless a caller source with getDisplayName is given. This needs ServiceProvider to be set;
            // unlike the binding routine, a null provider is not caught here.
            GlobalValue globalValue = ServiceProvider.GetRequiredService<GlobalValue>();
            // Fixed 32-pixel height; AutoSize is off, so the panel does not grow to fit the label
            // and text box stacked inside it.
            var panel = new Panel
            {
                Name = "Panel_" + dataMember,
                AutoSize = false,
                Height = 32,
            };
            var txt = new System.Windows.Forms.TextBox
            {
                Name = "TextBox_" + dataMember,

                AutoSize = true,
                Dock = System.Windows.Forms.DockStyle.Top,
            };
            panel.Controls.Add(txt);
            // The label is added after the text box, and both dock to the top; the control added
            // last is docked first, so the label sits above the text box.
            panel.Controls.Add(new System.Windows.Forms.Label
            {
                Name = "Label_" + dataMember,
                AutoSize = true,
                Margin = new System.Windows.Forms.Padding(10),
                Text = (dataSource != null && getDisplayName ? dataSource : globalValue.appSetting).GetDisplayNameI(dataMember, dataMember.ToString()),
                Dock = System.Windows.Forms.DockStyle.Top,
            });
            // getDisplayName is not forwarded; with a null source the binding targets Text, so the
            // routine stores the display name in the text box's Tag, not its Text.
            绑定设置项String(txt, dataMember, dataSource);
            flp.Controls.Add(panel);
            return panel;
        }

        /// <summary>
        /// 添加下拉选择框
        /// </summary>
        /// <param name="flp"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="title"></param>
        /// <param name="comboBoxdataSource"></param>
        /// <returns></returns>
        public static System.Windows.Forms.ComboBox 添加下拉框(this System.Windows.Forms.Control flp,
            string dataMember, object dataSource, string title,
            object comboBoxdataSource = null, string comboBoxDisplayMember = "Name", string comboBoxValueMember = "ID", System.Windows.Forms.ComboBoxStyle dropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList, object dataMemberobject = null)
        {
            // The group box title labels the combo box, and title is also part of the control name
            // to tell apart several boxes bound to one member.
            var groupBox = new System.Windows.Forms.GroupBox
            {
                Text = title,
                AutoSize = true,
                Margin = new System.Windows.Forms.Padding(10),
            };

            var ctrl = new System.Windows.Forms.ComboBox
            {
                Name = "ComboBox_" + dataMember + "_" + title,
                AutoSize = true,
                Dock = System.Windows.Forms.DockStyle.Fill,
                DropDownStyle = dropDownStyle
            };
            // Only the Simple style shows its list inline, so only then is a height set; the width
            // of 100 is scaled through ToRealDpi in all cases.
            if (dropDownStyle == System.Windows.Forms.ComboBoxStyle.Simple)
            {
                ctrl.Height = ctrl.ToRealDpi(100);
            }
            ctrl.Width = ctrl.ToRealDpi(100);

            // Without an item source the box has no items and no Display or Value member, and the
            // binding still targets SelectedItem.
            if (comboBoxdataSource != null)
            {
                ctrl.DataSource = comboBoxdataSource;
                ctrl.DisplayMember = comboBoxDisplayMember;
                ctrl.ValueMember = comboBoxValueMember;
            }
            // Bound before it is placed in the group box; the box is bound on SelectedItem without
            // changing focus on selection, unlike the list overload.
            绑定设置项SelectedItem(ctrl, dataMember, dataSource);
            groupBox.Controls.Add(ctrl);
            flp.Controls.Add(groupBox);
            return ctrl;
        }

        /// <summary>
        /// 添加下拉选择框（SelectedItem 列表）
        /// </summary>
        /// <param name="flp"></param>
        /// <param name="dataMember"></param>
        /// <param name="dataSource"></param>
        /// <param name="title"></param>
        /// <param name="comboBoxdataSource"></param>
        /// <param name="dropDownStyle"></param>
        /// <returns></returns>
        public static System.Windows.Forms.ComboBox 添加下拉框(this System.Windows.Forms.Control flp,
            string dataMember, object dataSource, string title,
            List<SelectedItem> comboBoxdataSource, System.Windows.Forms.ComboBoxStyle dropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList)
        {
            // Chosen over the object overload whenever a List<SelectedItem> is passed as the item
            // source, since that parameter type is more specific.
            var groupBox = new System.Windows.Forms.GroupBox
            {
                Text = title,
                AutoSize = true,
                Margin = new System.Windows.Forms.Padding(10),
            };

            var ctrl = new System.Windows.Forms.ComboBox
            {
                Name = "ComboBox_" + dataMember + "_" + title,
                AutoSize = true,
                Dock = System.Windows.Forms.DockStyle.Fill,
                DropDownStyle = dropDownStyle
            };
            if (dropDownStyle == System.Windows.Forms.ComboBoxStyle.Simple)
            {
                ctrl.Height = ctrl.ToRealDpi(100);
            }
            ctrl.Width = ctrl.ToRealDpi(100);

            // autoLostFocus is on, and the combo box is the only child of its group box, so focus
            // after a selection moves through SelectNextControl.
            绑定设置项ComboBoxSelectedItem(ctrl, dataMember, dataSource, comboBoxdataSource: comboBoxdataSource, autoLostFocus: true);
            groupBox.Controls.Add(ctrl);
            flp.Controls.Add(groupBox);
            return ctrl;
        }
    }
}
