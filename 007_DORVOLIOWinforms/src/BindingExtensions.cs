/*
 * Extension methods that create WinForms controls and bind one of their properties to a data
 * member. When no data source is passed, they fall back to the application settings object held by
 * GlobalValue. The typed wrappers each choose a bound property name and forward to 绑定设置项, which
 * picks the source, writes a caption into Text or Tag, then adds the binding. The 添加 helpers build
 * a checkbox, a labelled textbox or a grouped combo box, add it to a container such as one made by
 * AddControl, and bind it. ServiceProvider must be assigned before any call without a data source.
 */
using System;
using System.Windows.Forms;
using BootstrapBlazor.Components;
using Microsoft.Extensions.DependencyInjection;
namespace DORVOLIO.Winforms
{
    /// <summary>
    /// 控件数据绑定扩展类
    /// </summary>
    public static class BindingExtensions
    {
        #region 设置项
        /// <summary>
        /// Binds Text with formattingEnabled off by default; 绑定设置项Numeric differs only in turning
        /// it on.
        /// </summary>
        public static void 绑定设置项String(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, bool formattingEnabled = false)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.Text, dataSource, updateMode, formattingEnabled);
        }

        /// <summary>
        /// Same Text binding as the string variant, but with formattingEnabled on, so the Binding's
        /// formatting and parsing convert between the numeric member and the text.
        /// </summary>
        public static void 绑定设置项Numeric(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, bool formattingEnabled = true)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.Text, dataSource, updateMode, formattingEnabled);
        }

        public static void 绑定设置项Bool(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.Checked, dataSource, updateMode);
        }

        /// <summary>
        /// Binds Value exactly as 绑定设置项Value does; the two differ only in name.
        /// </summary>
        public static void 绑定设置项NumericUpDown(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.Value, dataSource, updateMode);
        }

        public static void 绑定设置项Value(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.Value, dataSource, updateMode);
        }

        public static void 绑定设置项SelectedValue(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.SelectedValue, dataSource, updateMode);
        }

        /// <summary>
        /// Binds the selection index, so the member holds the position in the list rather than the
        /// item.
        /// </summary>
        public static void 绑定设置项SelectedIndex(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.SelectedIndex, dataSource, updateMode);
        }

        public static void 绑定设置项SelectedItem(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.SelectedItem, dataSource, updateMode);
        }


        /// <summary>
        /// Fills the combo from a SelectedItem list, showing each entry's Text and keying it by
        /// Value, then binds SelectedItem to dataMember.
        /// </summary>
        public static void 绑定设置项ComboBoxSelectedItem(this ComboBox ctrl, string dataMember,
  object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, System.Collections.Generic.List<SelectedItem> comboBoxdataSource = null, bool autoLostFocus = false)
        {
            // DataSource is set before DisplayMember and ValueMember; a null list leaves the combo
            // with no items.
            ctrl.DataSource = comboBoxdataSource;
            ctrl.DisplayMember = "Text";
            ctrl.ValueMember = "Value";
            // getDisplayName is passed as false, so an explicit dataSource never renames the
            // control. With a null dataSource the settings path still puts the display name in
            // Tag, because SelectedItem is not Checked.
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.SelectedItem, dataSource, updateMode, false, false);
            // Moving focus to a sibling ends editing right after a pick. If there is no sibling,
            // focus moves to the next control in the form's tab order. With no parent, the handler
            // does nothing.
            if (autoLostFocus)
                ctrl.SelectedIndexChanged += (s, e) =>
                {
                    try
                    {
                        bool moved = false;
                        // moved is set as soon as any other child is found, whatever Focus
                        // returns, so the tab-order fallback runs only when the combo is its
                        // parent's only child.
                        foreach (Control item in ctrl.Parent.Controls)
                        {
                            if (item != ctrl)
                            {
                                item.Focus();
                                moved = true;
                                break;
                            }
                        }
                        if (!moved)
                            ctrl.FindForm()?.SelectNextControl(ctrl, true, true, true, true);
                    }
                    catch
                    {
                    }
                };
        }




        /// <summary>
        /// Binds Checked with formattingEnabled on, which lets the Binding convert an integer
        /// member to the checkbox's bool and back through type conversion.
        /// </summary>
        public static void 绑定设置项IntToBool(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.Checked, dataSource, updateMode, true);
        }
        #endregion
        #region 绑定datagridview
        /// <summary>
        /// Binds the control's own DataSource property, for example a DataGridView's, to dataMember
        /// with formatting enabled.
        /// </summary>
        public static void 绑定DataSource(this Control ctrl, string dataMember, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged)
        {
            绑定设置项(ctrl, dataMember, Enums.propertyName绑定.DataSource, dataSource, updateMode, true);
        }
        #endregion

        /// <summary>
        /// Shared by every call. It is read whenever dataSource is null, and 添加文本框 reads it
        /// unconditionally.
        /// </summary>
        public static ServiceProvider ServiceProvider { get; set; }
        /// <summary>
        /// Resolves the source, sets a caption, then adds the binding. Any failure is swallowed, so
        /// the control is simply left unbound.
        /// </summary>
        public static void 绑定设置项(this Control ctrl, string dataMember, Enums.propertyName绑定 propertyName = Enums.propertyName绑定.Checked, object dataSource = null, DataSourceUpdateMode updateMode = DataSourceUpdateMode.OnPropertyChanged, bool formattingEnabled = false, bool getDisplayName = false)
        {
            try
            {
                // A null dataSource means the application settings. For a Checked binding the
                // display name becomes the caption; for any other property it goes to Tag, leaving
                // Text to the binding.
                if (dataSource == null)
                {
                    if (ServiceProvider == null) throw new Exception("ServiceProvider is null");
                    var g = ServiceProvider.GetRequiredService<DORVOLIO.Services.GlobalValue>();
                    dataSource = g.appSetting;
                    if (propertyName == Enums.propertyName绑定.Checked)
                    {
                        ctrl.Text = g.appSetting.GetDisplayNameI(dataMember, ctrl.Text);
                    }
                    else
                    {
                        ctrl.Tag = g.appSetting.GetDisplayNameI(dataMember, ctrl.Text);
                    }
                }
                else if (getDisplayName)
                {
                    ctrl.Text = dataSource.GetDisplayNameI(dataMember, ctrl.Text);
                }
                // The enum member's name is used as the bound property name, e.g. Checked binds
                // the control's Checked. A second binding to the same property throws, the catch
                // hides it, and the first binding stays.
                ctrl.DataBindings.Add(propertyName.ToString(), dataSource, dataMember, formattingEnabled, updateMode);  //数据绑定

            }
            catch
            {
            }
        }

        /// <summary>
        /// Builds a fill-docked, auto-scrolling, top-down panel, lets action populate it before it
        /// is attached, then adds it to mainControl.
        /// </summary>
        public static FlowLayoutPanel AddControl(this Control mainControl, Action<FlowLayoutPanel> action)
        {
            FlowLayoutPanel newFlp = new FlowLayoutPanel
            {
                Margin = new Padding(60),
                FlowDirection = FlowDirection.TopDown,
                AutoScroll = true,
                Dock = DockStyle.Fill,

            };
            action(newFlp);
            mainControl.Controls.Add(newFlp);
            // Moving the panel to the front of the z-order makes it the last one docked, so it
            // takes the space left by other docked siblings.
            newFlp.BringToFront();
            return newFlp;
        }
        /// <summary>
        /// The checkbox joins the container before binding. Its caption becomes the display name
        /// when getDisplayName is true or when dataSource is null.
        /// </summary>
        public static CheckBox 添加复选框(this Control flp, string dataMember, object dataSource = null, bool getDisplayName = true)
        {
            var checkBox = new CheckBox()
            {
                Name = "CheckBox_" + dataMember,
                AutoSize = true,
            };
            flp.Controls.Add(checkBox);
            checkBox.绑定设置项(dataMember, Enums.propertyName绑定.Checked, dataSource, DataSourceUpdateMode.OnPropertyChanged, false, getDisplayName);
            return checkBox;
        }

        /// <summary>
        /// The label text comes from dataSource when one is given with getDisplayName, else from the
        /// application settings. ServiceProvider must be set, because this lookup is not inside a try.
        /// </summary>
        public static Panel 添加文本框(this Control flp, string dataMember, object dataSource = null, bool getDisplayName = true)
        {
            var g = ServiceProvider.GetRequiredService<DORVOLIO.Services.GlobalValue>();
            Panel panel = new Panel
            {
                Name = "Panel_" + dataMember,
                AutoSize = false,
                Height = 32,
            };
            var textbox = new TextBox()
            {
                Name = "TextBox_" + dataMember,
                AutoSize = true,
                Dock = DockStyle.Top,

            };
            // Both children dock to Top. The label, added after the textbox, ends up above it
            // inside the fixed 32-pixel-high panel.
            panel.Controls.Add(textbox);
            var label = new Label
            {
                Name = "Label_" + dataMember,
                AutoSize = true,
                Margin = new Padding(10),
                Text = (dataSource != null && getDisplayName ? dataSource : g.appSetting).GetDisplayNameI(dataMember, dataMember),
                Dock = DockStyle.Top,
            };
            panel.Controls.Add(label);

            // The textbox binds to the same dataSource; a null one binds to the settings and also
            // puts the display name in the textbox's Tag.
            textbox.绑定设置项String(dataMember, dataSource);

            flp.Controls.Add(panel);
            return panel;
        }


        /// <summary>
        /// 下拉框输出的name是dataMember+title
        /// </summary>
        public static ComboBox 添加下拉框(this Control flp, string dataMember, object dataSource, string title, object comboBoxdataSource = null, string comboBoxDisplayMember = "Name", string comboBoxValueMember = "ID", ComboBoxStyle dropDownStyle = ComboBoxStyle.DropDownList, object dataMemberobject = null)
        {
            var group = new GroupBox
            {
                Text = title,
                AutoSize = true,
                Margin = new Padding(10),
            };
            // The name joins member and title with underscores, e.g. dataMember Port and title COM
            // give ComboBox_Port_COM.
            var comboBox = new ComboBox()
            {
                Name = "ComboBox_" + dataMember + "_" + title,
                AutoSize = true,
                Dock = DockStyle.Fill,
                DropDownStyle = dropDownStyle,

            };
            // Simple style shows its list inline, so it gets an explicit height; every style gets
            // the same width, both through ToRealDpi.
            if (dropDownStyle == ComboBoxStyle.Simple)
            {
                comboBox.Height = comboBox.ToRealDpi(100);
            }
            comboBox.Width = comboBox.ToRealDpi(100);

            // Without a list the combo has no items, and only the SelectedItem binding is added.
            if (comboBoxdataSource != null)
            {
                comboBox.DataSource = comboBoxdataSource;
                comboBox.DisplayMember = comboBoxDisplayMember;
                comboBox.ValueMember = comboBoxValueMember;
            }
            // Binding SelectedItem means the member receives the list object itself, not its
            // ValueMember value.
            comboBox.绑定设置项SelectedItem(dataMember, dataSource);
            group.Controls.Add(comboBox);
            flp.Controls.Add(group);
            return comboBox;
        }



        /// <summary>
        /// Builds the same grouped combo for a SelectedItem list, but fills it through
        /// 绑定设置项ComboBoxSelectedItem with autoLostFocus on, so choosing an entry moves focus away.
        /// </summary>
        public static ComboBox 添加下拉框(this Control flp, string dataMember, object dataSource
, string title, System.Collections.Generic.List<SelectedItem> comboBoxdataSource
            , ComboBoxStyle dropDownStyle = ComboBoxStyle.DropDownList)
        {
            var group = new GroupBox
            {
                Text = title,
                AutoSize = true,
                Margin = new Padding(10),
            };
            var comboBox = new ComboBox()
            {
                Name = "ComboBox_" + dataMember + "_" + title,
                AutoSize = true,
                Dock = DockStyle.Fill,
                DropDownStyle = dropDownStyle,
            };
            if (dropDownStyle == ComboBoxStyle.Simple)
            {
                comboBox.Height = comboBox.ToRealDpi(100);
            }
            comboBox.Width = comboBox.ToRealDpi(100);
            comboBox.绑定设置项ComboBoxSelectedItem(dataMember, dataSource, comboBoxdataSource: comboBoxdataSource, autoLostFocus: true);
            group.Controls.Add(comboBox);
            flp.Controls.Add(group);
            return comboBox;
        }
    }
}
