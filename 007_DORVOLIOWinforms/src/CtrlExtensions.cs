/*
 * Builds editing controls for a tree of 设置类 settings items and binds each one to a member of a
 * data object through 绑定设置项. Two layouts are offered: the GenCtrlsFlp path wraps each item in a
 * fixed-width row panel meant for a FlowLayoutPanel, while the GenCtrls path places controls at
 * absolute positions computed from a row and column cursor that callers pass by ref and that
 * persists across items. Items with Sub设置 recurse with ds.GetValueF(item.Name) as the new data
 * object, so nested settings bind to the nested value. The public TabPage and FlowLayoutPanel
 * entry points collect controls into a list first and add them in one batch between SuspendLayout
 * and ResumeLayout.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using static DORVOLIO.Enums;

namespace DORVOLIO.Winforms
{
    public static class CtrlExtensions
    {
        /// <summary>
        /// Unscaled row height shared by both layouts; as a public static field, changing it
        /// affects every later call.
        /// </summary>
        public static int BaseHeight = 22;
        /// <summary>
        /// Background of the padded input fields in the flow layout only; also shared and mutable.
        /// </summary>
        public static Color BackColor = Color.FromArgb(240, 243, 249);
        public static void GenCtrlsFlp(this FlowLayoutPanel tabPageTarget, object ds, 设置类 item, int? count = null, bool displayFunctionNumber = false)
        {
            if (tabPageTarget != null)
            {
                // The returned factor is discarded; the call is made on the target before any size
                // in the list builder is passed through ToRealDpi.
                _ = tabPageTarget.GetDisplayScaleFactor2();
                List<Control> ctrls = [];
#pragma warning disable CA1416
                // This entry point always uses new-line mode and fixed widths of 350 and 320;
                // other widths require calling the list overload directly.
                GenCtrlsFlp(ref ctrls, ds, item, 350, 320, 20, 20, true, count, displayFunctionNumber);
#pragma warning restore CA1416
                if (ctrls.Any())
                {
                    tabPageTarget.SuspendLayout();
                    tabPageTarget.Controls.AddRange(ctrls.ToArray());
                    tabPageTarget.ResumeLayout();
                }
            }
        }
        /// <summary>
        /// Builds at most one top-level control for item and appends it to the list, or nothing
        /// when the item's 控件 kind matches no branch and it has no sub-items. Input kinds become a
        /// panel holding a label docked left and an input docked to fill; labels and groups are
        /// appended inside their own branches and bypass the shared tail.
        /// </summary>
        public static void GenCtrlsFlp(ref List<Control> tabPageTarget, object ds, 设置类 item, int colW = 350, int TextBoxColW = 320, int colT = 20, int? itemYLimit = 20, bool newLine = true, int? count = null, bool displayFunctionNumber = false)
        {
            // Pixel sizes are scaled with ToRealDpi once here, so each branch works in device
            // pixels.
            int baseHeight = BaseHeight.ToRealDpi();
            // Narrow input width used when newLine is false.
            int twoLineTextBoxWidth = 68.ToRealDpi();
            int itemH = baseHeight;
            Control ctrl = null;
            int ColWidth = colW.ToRealDpi();
            int ColTop = colT.ToRealDpi();
            // Only the Label branch uses this italic font.
            Font font = new("Arial", 11F, FontStyle.Italic);
            ToolTip _tt = new();
            // The check box spans the full row, twice the scaled column width; if colW 350 scales
            // to 350, the row is 700 wide, matching the panel rows below.
            if (item.控件 is 控件.CheckBox)
            {
                //设置列
                ctrl = new CheckBox()
                {
                    Name = item.Name,
                    Text = item.DisplayName,
                    Tag = item.DisplayName,
                    AutoSize = false,
                    Height = itemH,
                    Width = 2 * ColWidth,
                    RightToLeft = newLine ? RightToLeft.Yes : RightToLeft.No,
                    CheckAlign = ContentAlignment.MiddleLeft,
                    TextAlign = ContentAlignment.MiddleLeft
                };
                _tt.SetToolTip(ctrl, item.DisplayName + "\r\n" + item.Description);
                // Binds Checked to the member named item.Name on ds.
                ctrl.绑定设置项(item.Name, propertyName绑定.Checked, ds);
            }
            else if (item.控件 is 控件.PasswordBox)
            {
                Panel ctrlBasePanel = new()
                {
                    Name = "panel_" + item.Name,
                    Tag = item.DisplayName,
                    AutoSize = false,
                    Height = baseHeight,
                    Width = 2 * ColWidth
                };
                // The label auto-sizes between 10 pixels and 1.5 column widths, so in a 700-wide
                // row it takes at most 525 and the input keeps at least the remaining 175.
                Label ctrlLabel = new()
                {
                    Name = "label_" + item.Name,
                    Text = item.DisplayName,
                    Tag = item.DisplayName,
                    AutoSize = true,
                    Height = baseHeight,
                    MinimumSize = new Size(10, baseHeight),
                    MaximumSize = new Size(((double)ColWidth * 1.5).ToInt(), baseHeight),
                    TextAlign = ContentAlignment.MiddleLeft,
                    Dock = DockStyle.Left
                };
                _tt = new ToolTip();
                _tt.SetToolTip(ctrlLabel, item.DisplayName + "\r\n" + item.Description);
                // With numbering on, the label gets the position as a prefix: count 3 gives
                // "3:Name", and a null count leaves just the colon.
                if (displayFunctionNumber)
                {
                    ctrlLabel.Text = $"{count}:{ctrlLabel.Text}";
                }
                ctrlBasePanel.Controls.Add(ctrlLabel);
                ctrl = ctrlBasePanel;
                // Docked Fill, the box takes whatever width the label leaves, so its Width setting
                // does not decide its size while docked.
                PaddedTextBox paddedTextbox = new()
                {
                    Name = item.Name,
                    Height = baseHeight,
                    Width = TextBoxColW.ToRealDpi(),
                    Tag = item.DisplayName,
                    PasswordChar = '*',
                    UseSystemPasswordChar = true,
                    Dock = DockStyle.Fill,
                    BackColor = BackColor,
                    PaddingLeft = 5.ToRealDpi()
                };
                // Binds the box's Text to the member named item.Name on ds.
                paddedTextbox.绑定设置项(item.Name, propertyName绑定.Text, ds);
                ctrlBasePanel.Controls.Add(paddedTextbox);
                // Docking runs from the back of the z-order forward, so bringing the Fill box to
                // the front makes it dock after the left-docked label and fill only the leftover
                // space; otherwise it could lie under the label.
                paddedTextbox.BringToFront();
            }
            else if (item.控件 is 控件.TextBox)
            {
                Panel ctrlBasePanel = new()
                {
                    Name = "panel_" + item.Name,
                    Tag = item.DisplayName,
                    AutoSize = false,
                    Height = baseHeight,
                    Width = 2 * ColWidth
                };
                Label ctrlLabel = new()
                {
                    Name = "label_" + item.Name,
                    Text = item.DisplayName,
                    Tag = item.DisplayName,
                    AutoSize = true,
                    Height = baseHeight,
                    MinimumSize = new Size(10, baseHeight),
                    MaximumSize = new Size(((double)ColWidth * 1.5).ToInt(), baseHeight),
                    TextAlign = ContentAlignment.MiddleLeft,
                    Dock = DockStyle.Left
                };
                _tt = new ToolTip();
                _tt.SetToolTip(ctrlLabel, item.DisplayName + "\r\n" + item.Description);
                if (displayFunctionNumber)
                {
                    ctrlLabel.Text = $"{count}:{ctrlLabel.Text}";
                }
                ctrlBasePanel.Controls.Add(ctrlLabel);
                ctrl = ctrlBasePanel;
                // A MaxLength of 0 means no limit and becomes int.MaxValue.
                PaddedTextBox paddedTextbox = new()
                {
                    Name = item.Name,
                    Tag = item.DisplayName,
                    Height = baseHeight,
                    Width = newLine ? TextBoxColW.ToRealDpi() : twoLineTextBoxWidth,
                    MaxLength = item.MaxLength == 0 ? int.MaxValue : item.MaxLength,
                    Dock = DockStyle.Fill,
                    BackColor = BackColor,
                    PaddingLeft = 5.ToRealDpi()
                };
                paddedTextbox.绑定设置项(item.Name, propertyName绑定.Text, ds);
                ctrlBasePanel.Controls.Add(paddedTextbox);
                paddedTextbox.BringToFront();
            }
            else if (item.控件 is 控件.NumberBox or 控件.NumberBox0)
            {
                Panel ctrlBasePanel = new()
                {
                    Name = "panel_" + item.Name,
                    Tag = item.DisplayName,
                    AutoSize = false,
                    Height = baseHeight,
                    Width = 2 * ColWidth
                };
                Label ctrlLabel = new()
                {
                    Name = "label_" + item.Name,
                    Text = item.DisplayName,
                    Tag = item.DisplayName,
                    AutoSize = true,
                    Height = baseHeight,
                    MinimumSize = new Size(10, baseHeight),
                    MaximumSize = new Size(((double)ColWidth * 1.5).ToInt(), baseHeight),
                    TextAlign = ContentAlignment.MiddleLeft,
                    Dock = DockStyle.Left
                };
                _tt = new ToolTip();
                _tt.SetToolTip(ctrlLabel, item.DisplayName + "\r\n" + item.Description);
                if (displayFunctionNumber)
                {
                    ctrlLabel.Text = $"{count}:{ctrlLabel.Text}";
                }
                ctrlBasePanel.Controls.Add(ctrlLabel);
                ctrl = ctrlBasePanel;
                // NumberBox shows two decimal places and NumberBox0 none; MaxLength doubles as the
                // maximum value, with 0 meaning 1000000.
                PaddedNumericUpDown paddedNumericUpDown = new()
                {
                    Name = item.Name,
                    Height = baseHeight,
                    Text = item.DisplayName,
                    Tag = item.DisplayName,
                    AutoSize = false,
                    DecimalPlaces = item.控件 is 控件.NumberBox ? 2 : 0,
                    Maximum = item.MaxLength == 0 ? 1000000 : item.MaxLength,
                    Dock = DockStyle.Fill,
                    BackColor = BackColor,
                    PaddingLeft = 5.ToRealDpi()
                };
                if (!newLine)
                {
                    // In compact mode the field, not the whole row panel, is narrowed to the short
                    // width.
                    paddedNumericUpDown.Width = Convert.ToInt32(twoLineTextBoxWidth);
                }
                // Binds Value, the numeric property, rather than Text.
                paddedNumericUpDown.绑定设置项(item.Name, propertyName绑定.Value, ds);
                ctrlBasePanel.Controls.Add(paddedNumericUpDown);
                paddedNumericUpDown.BringToFront();
            }
            else if (item.控件 is 控件.Label)//标签
            {
                // Section labels take the full row in the italic font; being appended here
                // directly, they are never numbered or given an accessible description by the
                // shared tail.
                Label ctrlLabel = new()
                {
                    Name = "label_" + item.Name,
                    Text = " - " + item.DisplayName + " - ",
                    Tag = item.DisplayName,
                    AutoSize = false,
                    Font = font,
                    Height = baseHeight,
                    Width = 2 * ColWidth,
                    TextAlign = ContentAlignment.MiddleLeft
                };
                _tt = new ToolTip();
                _tt.SetToolTip(ctrlLabel, item.DisplayName + "\r\n" + item.Description);
                tabPageTarget.Add(ctrlLabel);
            }
            else if (item.Sub设置 != null && item.Sub设置.Any())
            {
                // Height grows with the number of sub-items plus two extra rows, times 1.13: three
                // sub-items at a base height of 22 give 5 * 22 * 1.13 = 124.3 before ToInt.
                int gHeight = ((item.Sub设置.Count() + 2) * baseHeight * 1.13).ToInt();
                // The computed height is also stored in Tag; the group is 40 scaled pixels wider
                // than a row.
                GroupBox group = new()
                {
                    Name = "group_" + item.Name,
                    Text = item.DisplayName ?? "",
                    Tag = gHeight,
                    AutoSize = false,
                    Width = 2 * ColWidth + 40.ToRealDpi(),
                    Height = gHeight,
                };
                if (displayFunctionNumber)
                {
                    group.Text = $"{count}:{group.Text}";
                }
                // The inner flow panel has zero top padding and is tagged with the group's name.
                FlowLayoutPanel flp = AddFlp(group.Name, 0);
                foreach (var subItem in item.Sub设置)
                {
                    // Sub-items go through the FlowLayoutPanel overload with the nested value as
                    // data source; count and displayFunctionNumber are not passed, so sub-items
                    // are never numbered.
                    GenCtrlsFlp(flp, ds.GetValueF(item.Name), subItem);
                }
                group.Controls.Add(flp);
                tabPageTarget.Add(group);
            }
            // Only the panel and check box branches reach here; labels and groups were already
            // appended.
            if (ctrl != null)
            {
                if (displayFunctionNumber)
                {
                    // For panels this prefixes the panel's own Text in a dash form, in addition to
                    // the colon prefix already on its label.
                    ctrl.Text = $"{count}-{ctrl.Text}";
                }
                if (item.Description != null)
                {
                    // A null Description leaves the accessible description at its default.
                    ctrl.AccessibleDescription = item.Description;
                }
                tabPageTarget.Add(ctrl);
                ctrl.BringToFront();
            }
        }
        /// <summary>
        /// Creates a filling, auto-scrolling flow panel padded by 10 scaled pixels on the left,
        /// right and bottom, and by top on the top.
        /// </summary>
        private static FlowLayoutPanel AddFlp(string tag, int top = 10)
        {
            return new()
            {
                Dock = DockStyle.Fill,
                FlowDirection = FlowDirection.LeftToRight,
                Tag = tag,
                AutoScroll = true,
                AutoSize = true,
                Padding = new Padding(10.ToRealDpi(), top.ToRealDpi(), 10.ToRealDpi(), 10.ToRealDpi())
            };
        }
        /// <summary>
        /// /生成对应控件并绑定至对应属性 添加至标签页
        /// </summary>
        public static void 动态控件组(this TabPage tabPageTarget, object ds, List<设置类> res, ref int topY, ref int topX, int ColWidth = 350, int TextBoxColW = 300, int ColTop = 22, int? itemYLimit = 20, bool newLine = true)
        {
            // topY and topX pass by ref through every item, so each item is placed where the
            // previous one left the cursor and the caller receives the final position.
            if (tabPageTarget != null)
            {
                _ = tabPageTarget.GetDisplayScaleFactor2();
                List<Control> ctrls = new();
                foreach (var item in res)
                {
                    GenCtrls(ref ctrls, ds, item, ref topY, ref topX, ColWidth, TextBoxColW, ColTop, itemYLimit, newLine);
                }
                if (ctrls.Any())
                {
                    tabPageTarget.SuspendLayout();
                    tabPageTarget.Controls.AddRange(ctrls.ToArray());
                    tabPageTarget.ResumeLayout();
                }
            }
        }
        /// <summary>
        /// /生成对应控件并绑定至对应属性 添加至标签页
        /// </summary>
        public static void GenCtrls(this TabPage tabPageTarget, object ds, 设置类 item, ref int topY, ref int topX, int colW = 350, int TextBoxColW = 320, int colT = 24, int? itemYLimit = 20, bool newLine = true)
        {
            // Single-item form of 动态控件组 with the same cursor semantics; unlike it, this does not
            // call GetDisplayScaleFactor2.
            if (tabPageTarget != null)
            {
                List<Control> ctrls1 = [];
                GenCtrls(ref ctrls1, ds, item, ref topY, ref topX, colW, TextBoxColW, colT, itemYLimit, newLine);
                if (ctrls1.Any())
                {
                    tabPageTarget.SuspendLayout();
                    tabPageTarget.Controls.AddRange(ctrls1.ToArray());
                    tabPageTarget.ResumeLayout();
                }
            }
        }
        /// <summary>
        /// /生成对应控件并绑定至对应属性
        /// </summary>
        public static void GenCtrls(ref List<Control> tabPageTarget, object ds, 设置类 item, ref int topY, ref int topX, int colW = 350, int TextBoxColW = 320, int colT = 24, int? itemYLimit = 20, bool newLine = true)
        {
            // Positions follow a grid: Top = ColTop * topY and Left = ColTop + topX * ColWidth.
            // With colT 24 and colW 350 scaling to themselves, row 3 of column 1 is at Top 72,
            // Left 374. Each input item advances topY, and the tail wraps to a new column past
            // itemYLimit.
            int itemH = BaseHeight.ToRealDpi();
            int twoLineTextBoxWidth = 68.ToRealDpi();
            Control ctrl = null;
            int ColWidth = colW.ToRealDpi();
            int ColTop = colT.ToRealDpi();
            // The check box occupies one row and is capped at one column width and one row height.
            if (item.控件 is 控件.CheckBox)
            {
                //设置列
                ctrl = new CheckBox()
                {
                    Name = item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth,
                    Text = item.DisplayName,
                    Height = itemH,
                    AutoSize = true,
                    MaximumSize = new Size(ColWidth, ColTop),
                    RightToLeft = newLine ? RightToLeft.Yes : RightToLeft.No
                };
                ToolTip tt = new();
                tt.SetToolTip(ctrl, item.DisplayName + "\r\n" + item.Description);
                ctrl.绑定设置项(item.Name, propertyName绑定.Checked, ds);
            }
            else if (item.控件 is 控件.PasswordBox)
            {
                // With newLine the label gets its own row and the input goes one row below at the
                // same Left; otherwise the label has only the narrow width and the input sits on
                // the same row, shifted right by that width.
                Label label = new()
                {
                    Name = "label_" + item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth,
                    Text = item.DisplayName,
                    AutoSize = false,
                    Height = itemH,
                    Width = (newLine ? ColWidth : twoLineTextBoxWidth),
                };
                ToolTip tt = new();
                tt.SetToolTip(label, item.DisplayName + "\r\n" + item.Description);
                tabPageTarget.Add(label);
                label.BringToFront();
                // This increment plus the one in the tail means a new-line item uses two rows and
                // a compact item one.
                if (newLine)
                {
                    topY++;
                }
                // The password box keeps the full TextBoxColW width even in compact mode.
                ctrl = new TextBox()
                {
                    Name = item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth + (newLine ? 0 : twoLineTextBoxWidth),
                    Height = itemH,
                    Width = TextBoxColW.ToRealDpi(),
                    PasswordChar = '*',
                    UseSystemPasswordChar = true,
                    MaxLength = item.MaxLength == 0 ? int.MaxValue : item.MaxLength
                };
                tt.SetToolTip(ctrl, item.DisplayName + "\r\n" + item.Description);
                ctrl.绑定设置项(item.Name, propertyName绑定.Text, ds);
            }
            else if (item.控件 is 控件.TextBox)//标签
            {
                //设置列
                Label label = new()
                {
                    Name = "label_" + item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth,
                    Text = item.DisplayName,
                    AutoSize = false,
                    Height = itemH,
                    Width = (newLine ? ColWidth : twoLineTextBoxWidth),
                };
                ToolTip tt = new();
                tt.SetToolTip(label, item.DisplayName + "\r\n" + item.Description);
                tabPageTarget.Add(label);
                label.BringToFront();
                if (newLine)
                {
                    topY++;
                }
                // In compact mode the text box is as narrow as its label and right-aligned.
                ctrl = new TextBox()
                {
                    Name = item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth + (newLine ? 0 : twoLineTextBoxWidth),
                    Height = itemH,
                    Width = newLine ? TextBoxColW.ToRealDpi() : twoLineTextBoxWidth,
                    MaxLength = item.MaxLength == 0 ? int.MaxValue : item.MaxLength,
                    TextAlign = newLine ? HorizontalAlignment.Left : HorizontalAlignment.Right
                };
                tt.SetToolTip(ctrl, item.DisplayName + "\r\n" + item.Description);
                ctrl.绑定设置项(item.Name, propertyName绑定.Text, ds);
            }
            else if (item.控件 is 控件.NumberBox or 控件.NumberBox0)
            {
                Label label = new()
                {
                    Name = "label_" + item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth,
                    Text = item.DisplayName,
                    AutoSize = false,
                    Height = itemH,
                    Width = (newLine ? ColWidth : twoLineTextBoxWidth),
                };
                ToolTip tt = new();
                tt.SetToolTip(label, item.DisplayName + "\r\n" + item.Description);
                tabPageTarget.Add(label);
                label.BringToFront();
                if (newLine)
                {
                    topY++;
                }

                // The NumericUpDown keeps its default width in new-line mode and is narrowed only
                // in compact mode below.
                ctrl = new NumericUpDown()
                {
                    Name = item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth + (newLine ? 0 : twoLineTextBoxWidth),
                    Text = item.DisplayName,
                    AutoSize = false,
                    DecimalPlaces = item.控件 is 控件.NumberBox ? 2 : 0,
                    Maximum = item.MaxLength == 0 ? 1000000 : item.MaxLength,
                    Height = itemH,
                    TextAlign = HorizontalAlignment.Center
                };
                tt.SetToolTip(ctrl, item.DisplayName + "\r\n" + item.Description);
                if (!newLine)
                {
                    ctrl.Width = Convert.ToInt32(twoLineTextBoxWidth);
                }
                ctrl.绑定设置项(item.Name, propertyName绑定.Value, ds);
            }
            else if (item.控件 is 控件.Label)//标签
            {
                // A separator always restarts at row 1. It moves to a new column unless the
                // cursor is still at the start of the first one.
                if (topX > 0 || topY > 1)
                {
                    topX += 1;
                }
                topY = 1;
                Font font = new("Arial", 11F, FontStyle.Italic);
                Label label = new()
                {
                    Name = "label_" + item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth,
                    Text = " - " + item.DisplayName + " - ",
                    AutoSize = false,
                    Font = font,
                    Height = itemH,
                    Width = ColWidth,
                    TextAlign = ContentAlignment.MiddleCenter
                };
                ToolTip tt = new();
                tt.SetToolTip(label, item.DisplayName + "\r\n" + item.Description);
                tabPageTarget.Add(label);
                // The item after a separator starts at row 2.
                topY++;
            }
            else if (item.Sub设置 != null && item.Sub设置.Any())
            {
                // A group header always restarts at row 1 and moves to the next column whenever
                // anything has already been generated; unlike a separator, this checks the list
                // rather than the cursor.
                topY = 1;
                if (tabPageTarget.Count > 0)
                {
                    topX += 1;
                }
                Font font = new("Arial", 11F, FontStyle.Italic);
                Label label = new()
                {
                    Name = "label_" + item.Name,
                    Top = ColTop * topY,
                    Left = ColTop + topX * ColWidth,
                    Text = " - " + item.DisplayName + " - ",
                    AutoSize = false,
                    Font = font,
                    Height = itemH,
                    Width = ColWidth,
                    TextAlign = ContentAlignment.MiddleCenter
                };
                ToolTip tt = new();
                tt.SetToolTip(label, item.DisplayName + "\r\n" + item.Description);
                tabPageTarget.Add(label);
                topY++;
                foreach (var subItem in item.Sub设置)
                {
                    // Sub-items share the cursor, so they continue below the header and may
                    // themselves wrap to further columns.
                    GenCtrls(ref tabPageTarget, ds.GetValueF(item.Name), subItem, ref topY, ref topX, colW, TextBoxColW, colT, itemYLimit, newLine);
                }
            }
            if (ctrl != null)
            {
                tabPageTarget.Add(ctrl);
                if (item.Description != null)
                {
                    ctrl.AccessibleDescription = item.Description;
                }
                ctrl.BringToFront();
                // Advances past the input's row.
                topY++;
            }

            //换列 
            if (itemYLimit != null && topY > itemYLimit)
            {
                topY = 1;
                topX += 1;
            }
        }
    }
}
