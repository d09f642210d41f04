/*
 * Translates the visible text of a WinForms form and its menus, tool strips, grid columns,
 * DataTable captions, list items and enum descriptions. Each text, or a key taken from an
 * "i18n"-prefixed Tag or Name, is looked up with Leng.GetOne, and 翻译标签II picks the Di18n value for
 * the requested language, or for the current UI culture when none is given. A language menu built
 * from List多语言菜单 calls MenuChangeLanguage, which first sets the thread's CurrentUICulture and then
 * walks the whole control tree through TransTitleForeachPanelControls. When a lookup misses, the
 * text can be logged to files, and the form's designer resource string ("<Name>.Text") is used
 * instead. Whether a resource base name has such strings is cached in existRes.
 */
using static DORVOLIO.Enums;
using DORVOLIO.Extensions;
using DORVOLIO.i18n;
using BootstrapBlazor.Components;
using FreeSql.Internal;
using Rookie.Component;
using Rookie.Component.ToastMsg;
using Microsoft.Extensions.DependencyInjection;
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;

namespace DORVOLIO.Winforms {

    public static class i18nExtensions {
        /// <summary>
        /// Cache keyed by ComponentResourceManager.BaseName. True means a "&lt;Name&gt;.Text"
        /// lookup once succeeded. False means it failed with the HResult tested in 翻译替换相应语言标签, so
        /// later misses skip the resource manager for that base name.
        /// </summary>
        private static Dictionary<string, bool> existRes = new Dictionary<string, bool>();
        /// <summary>
        /// When set, every text that finds no Di18n record is appended as one line to a log under
        /// the relative "i18n" folder. Texts that IsChinese accepts go to the .chn.txt file and the
        /// others to the .txt file. Logging errors are swallowed.
        /// </summary>
        public static bool I18nResourcesNoFoundLog2File { get; set; }
        public static bool I18nResourcesNoFoundLog2FileOnlyChinese { get; set; }

        /// <summary>
        /// Entries for the language menu. 菜单执行 is the culture code passed to the click callback: ""
        /// means Chinese (the invariant culture in MenuChangeLanguage), and "reload" reloads Leng
        /// and keeps the current culture.
        /// </summary>
        public static List<MenuDorvolio2> List多语言菜单 = new List<MenuDorvolio2>(12) {
            new MenuDorvolio2() { Title="中文", 菜单执行="" },
            new MenuDorvolio2() { Title="西班牙语", 菜单执行="es-ES" } ,
            new MenuDorvolio2() { Title="英文", 菜单执行="en" } ,
            new MenuDorvolio2() { Title="法语", 菜单执行="fr" } ,
            new MenuDorvolio2() { Title="加泰罗尼亚语", 菜单执行="ca" } ,
            new MenuDorvolio2() { Title="繁体中文", 菜单执行="zh-CHT" } ,
            new MenuDorvolio2() { Title="葡萄牙语", 菜单执行="pt" } ,
            new MenuDorvolio2() { Title="意大利语", 菜单执行="it" } ,
            new MenuDorvolio2() { Title="德语", 菜单执行="de" } ,
            new MenuDorvolio2() { Title="波兰语", 菜单执行="pl" } ,
            new MenuDorvolio2() { Title="罗马尼亚语", 菜单执行="ro" } ,
            new MenuDorvolio2() { Title="刷新", 菜单执行="reload" } ,
        };

        /// <summary>
        /// Pairs a numeric ID and display name with an arbitrary payload object.
        /// </summary>
        public class WinSelectItem {
            public WinSelectItem(int id, string name, object item) {
                this.ID = id;
                this.Name = name;
                this.Item = item;
            }
            public int ID { get; set; }
            public string Name { get; set; }
            public object Item { get; set; }
            /// <summary>
            /// List controls display an object through ToString, so such a list shows Name instead
            /// of the type name.
            /// </summary>
            public override string ToString() {
                return this.Name;
            }
        }

        /// <summary>
        /// Attaches the language menu with a fixed handler that runs FuncBefore, switches the
        /// language through MenuChangeLanguage and then runs FuncAfter. The handler reports true
        /// whatever those calls return, and TransDataSource is left at its default false.
        /// </summary>
        public static void 附加多语言菜单(this Form formA, MenuStrip MenuStrip = null, BindingNavigator BindingNavigator = null, StatusStrip StatusStrip = null, bool checktitle = true, bool TransDgv = true, bool TransDgvHideCols = false, Func<bool> FuncBefore = null, Func<bool> FuncAfter = null) {
            动态附加多语言菜单(formA, MenuStrip, BindingNavigator, StatusStrip, (语言) => {
                FuncBefore?.Invoke();
                MenuChangeLanguage(formA, 语言, checktitle, TransDgv, TransDgvHideCols);
                FuncAfter?.Invoke();
                return true;
            });
        }

        /// <summary>
        /// Builds one "语言" drop-down with a sub-item per List多语言菜单 entry and adds it to each strip
        /// that was passed. Clicking a sub-item calls MenuChangeLanguage with that entry's 菜单执行
        /// code.
        /// </summary>
        public static void 动态附加多语言菜单(this Form formA, MenuStrip MenuStrip1 = null, BindingNavigator MenuStrip2 = null, StatusStrip StatusStrip = null, Func<string, bool> MenuChangeLanguage = null) {
            var Tag = "多语言菜单";
            ToolStripMenuItem t2语言 = new ToolStripMenuItem() { Name = Tag, Text = "语言" };
            foreach (MenuDorvolio2 item in List多语言菜单) {
                try {
                    // Each sub-item's Name and Tag are "多语言菜单" followed by the entry's Name, or
                    // its Title when Name is null. Any exception while creating an item is
                    // swallowed, and that entry is skipped.
                    ToolStripMenuItem newitem = new ToolStripMenuItem() { Name = Tag + (item.Name ?? item.Title), Text = item.Title, Tag = Tag + (item.Name ?? item.Title) };
                    // Since C# 5 the foreach variable is fresh on each pass, so each handler
                    // captures its own entry's code.
                    t2语言.AddMenuAndHandler(newitem, (s, e) => MenuChangeLanguage(item.菜单执行));
                } catch (Exception ) {
                }
            }

            // When no strip is given, a new MenuStrip is created, added to the form and made its
            // MainMenuStrip, so the menu is still shown.
            if (MenuStrip1 == null && MenuStrip2 == null && StatusStrip == null) {
                MenuStrip1 = new MenuStrip() { Name = "menu" + formA.Name, Text = "菜单" };
                formA.Controls.Add(MenuStrip1);
                formA.MainMenuStrip = MenuStrip1;
            }
            if (MenuStrip1 == null) { } else MenuStrip1.Items.Add(t2语言);
            if (MenuStrip2 == null) { } else MenuStrip2.Items.Add(t2语言);
            if (StatusStrip == null) { } else StatusStrip.Items.Add(t2语言);
        }

        /// <summary>
        /// check instance where the current UI culture is "zh"
        /// </summary>
        /// <returns></returns>
        public static bool IsChnUICulture() {
            // True for any culture name beginning "zh", such as "zh-CHT". It is false for the
            // invariant culture (name ""), which MenuChangeLanguage selects for the Chinese entry.
            return Thread.CurrentThread.CurrentUICulture.Name.StartsWith("zh");
        }

        /// <summary>
        /// 优先从 FreeSql 中取
        /// </summary>
        /// <param name="HeaderText"></param>
        /// <param name="Language"></param>
        /// <returns></returns>
        public static string ToI18nText(this string HeaderText, string Language = "")
        {
            // Same lookup as 翻译标签, including its handling of numbered prefixes.
            return 翻译标签(HeaderText, Language);
        }

        /// <summary>
        ///优先从 FreeSql 中取
        /// </summary>
        /// <param name="HeaderText"></param>
        /// <param name="Language"></param>
        /// <returns></returns>
        public static string 翻译标签(this string HeaderText, string Language = "")
        {
            // A leading number followed by a dash is split off, kept aside and put back in front
            // of the result. For example, "3-Save" is looked up as "Save", and its translation is
            // returned as "3-" plus the translated text.
            var 数字标号 = string.Empty;
            // Only a dash at index 1 or 2 counts, so the prefix has one or two characters before
            // the dash, and only when IsNum accepts them.
            if (HeaderText.IndexOf("-") > 0 && HeaderText.IndexOf("-") < 3) {
                var 数字 = HeaderText.Substring(0, HeaderText.IndexOf("-"));
                if (数字.IsNum()) {
                    数字标号 = HeaderText.Substring(0, HeaderText.IndexOf("-") + 1);
                    HeaderText = HeaderText.Substring(HeaderText.IndexOf("-") + 1);
                }
            }

            // Here the key is the displayed text, so the second argument is false. Keys taken from
            // an i18n Tag or Name pass true.
            var res = Leng.GetOne(HeaderText, false);

            HeaderText = 数字标号 + 翻译标签II(HeaderText, Language, res);
            return HeaderText;
        }

        /// <summary>
        /// Returns the record's value for the language. When res is null it returns the input text
        /// unchanged, after optionally logging it as not found.
        /// </summary>
        public static string 翻译标签II(string HeaderText, string Language, Di18n res)
        {
            if (res != null)
            {
                // An empty language falls back to the current UI culture name. After
                // MenuChangeLanguage picks Chinese, that name is "", which reaches the default
                // branch.
                Language = string.IsNullOrEmpty(Language) ? Thread.CurrentThread.CurrentUICulture.Name : Language;

                string szText;
                // Only these exact names match. A regional name such as "en-US" or "de-DE" is not
                // listed, so it falls to the default and gets ValueCN.
                switch (Language)
                {
                    case "es":
                        szText = res.ValueES;
                        break;
                    case "es-ES":
                        szText = res.ValueES;
                        break;
                    case "en":
                        szText = res.ValueEN;
                        break;
                    case "fr":
                        szText = res.ValueFR;
                        break;
                    case "fr-FR":
                        szText = res.ValueFR;
                        break;
                    case "ca":
                        szText = res.ValueCA;
                        break;

                    case "zh-CHT":
                        szText = res.ValueZhCHT;
                        break;

                    case "pt":
                        szText = res.ValuePT;
                        break;
                    case "it":
                        szText = res.ValueIT;
                        break;
                    case "de":
                        szText = res.ValueDE;
                        break;
                    case "pl":
                        szText = res.ValuePL;
                        break;
                    case "ro":
                        szText = res.ValueRO;
                        break;

                    case "zh":
                    default:
                        szText = res.ValueCN;
                        break;
                }

                HeaderText = szText;
            } else if (I18nResourcesNoFoundLog2File) {
                try {
                    // NewLine is replaced so that a multi-line text stays on a single log line.
                    if (HeaderText.IsChinese())
                        File.AppendAllLines("i18n\\I18nResourcesNoFoundLog.chn.txt", new[] { HeaderText.Replace(Environment.NewLine, "/r/n") });
                    else
                        File.AppendAllLines("i18n\\I18nResourcesNoFoundLog.txt", new[] { HeaderText.Replace(Environment.NewLine, "/r/n") });
                } catch { }
            }
            // When a record exists but has no value for the chosen language, the Chinese value is
            // used.
            return HeaderText??res.ValueCN;
        }

        /// <summary>
        /// 通用翻译Dgv
        /// </summary>
        /// <param name="dgv"></param>
        /// <param name="TransDgvHideCols">如果隐藏也翻译的话，设成true传入</param>
        public static void 翻译DGV(DataGridView dgv, bool TransDgvHideCols = false) {
            // An empty language means each header is translated into the current UI culture.
            foreach (DataGridViewColumn ctrl in dgv.Columns) {
                翻译替换相应语言标签DGV("", ctrl, TransDgvHideCols);
            }
        }

        /// <summary>
        /// 先从i18n数据库取value，如果没有则从FreeSql取
        /// </summary>
        /// <param name="Language"></param>
        /// <param name="ctrl"></param>
        /// <param name="TransDgvHideCols">如果隐藏也翻译的话，设成true传入</param>
        public static void 翻译替换相应语言标签DGV(string Language, DataGridViewColumn ctrl, bool TransDgvHideCols = false) {
            // Hidden columns are skipped unless TransDgvHideCols is true. A column whose Tag is
            // "不翻译" is never touched.
            if ((!TransDgvHideCols && !ctrl.Visible) || (ctrl.Tag?.ToString() ?? "") == "不翻译") return;
            var str = ctrl.Name;
            // Keeps a numbered prefix that ends with a dot at index 1 or 2, on headers longer than
            // 2 characters. For "12.Qty", num is "12." and the lookup uses "Qty".
            var num = (ctrl.GetType().GetProperty("HeaderText") != null) ? (((ctrl.HeaderText.ToString().Length > 2 && ctrl.HeaderText.ToString().IndexOf(".") > 0 && ctrl.HeaderText.ToString().IndexOf(".") < 3) ? ctrl.HeaderText.ToString().Substring(0, ctrl.HeaderText.ToString().IndexOf(".") + 1) : "")) : "";
            // The column Name is tried first as a key (second argument true). Only when that finds
            // nothing is the header text, with its numbered prefix removed, looked up as displayed
            // text.
            var res = Leng.GetOne(str, true);
            if (res == null && ctrl.GetType().GetProperty("HeaderText") != null) {
                // Replace removes every occurrence of num in the header, not only the leading one.
                str = string.IsNullOrWhiteSpace(num) ? ctrl.HeaderText : ctrl.HeaderText.Replace(num, "");
                res = Leng.GetOne(str, false);
            }
            ctrl.HeaderText = 翻译标签II(str, Language, res);

            // The prefix is put back only when the translated header does not already start with
            // it, so translating twice does not double it.
            if (!string.IsNullOrEmpty(num) && !ctrl.HeaderText.ToString().StartsWith(num)) {
                ctrl.HeaderText = num + ctrl.HeaderText;
            }
        }
        /// <summary>
        /// Translates the captions in place, so the returned table is the same instance that was
        /// passed in.
        /// </summary>
        public static DataTable 翻译DataTable(ref DataTable Table, string Language = "") {
            foreach (DataColumn ctrl in Table.Columns) {
                翻译替换相应语言标签DataTable(Language, ctrl);
            }
            return Table;
        }

        public static void 翻译替换相应语言标签DataTable(string Language, DataColumn ctrl) {
            // This skip rule tests the ColumnName, not a Tag as the grid version does.
            if (ctrl.ColumnName == "不翻译") return;
            var str = ctrl.Caption;
            // Only a single-character prefix with a dot at index 1 is split off. "1.Amount" gives
            // num "1." and key "Amount", while "12.Amount" is looked up whole.
            var num = (ctrl.GetType().GetProperty("Caption") != null) ? (((ctrl.Caption.ToString().Length > 2 && ctrl.Caption.ToString().Substring(1, 1) == ".") ? (ctrl.Caption.ToString().Substring(0, 2)) : "")) : "";
            if (!string.IsNullOrEmpty(num)) str = str.Substring(num.Length);
            var res = Leng.GetOne(str, true);
            if (res == null && ctrl.GetType().GetProperty("HeaderText") != null) {
                str = ctrl.Caption;
                res = Leng.GetOne(str, false);
            }
            // The same prefix rule as for grid headers applies: num is added back only if the
            // translated caption lacks it.
            ctrl.Caption = 翻译标签II(str, Language, res);

            if (!string.IsNullOrEmpty(num) && !ctrl.Caption.ToString().StartsWith(num)) {
                ctrl.Caption = num + ctrl.Caption;
            }
        }

        /// <summary>
        /// 单个项目翻译
        /// </summary>
        /// <param name="Language"></param>
        /// <param name="resources"></param>
        /// <param name="childctrl"></param>
        public static void 递归翻译(string Language, ComponentResourceManager resources, object childctrl, string[] ignoreTags = null) {
            // The item itself is translated first, and then its drop-down children.
            翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
            // ToolStripMenuItem is tested first, so menu items walk through the menu-item
            // recursion and descend only into menu-item children.
            if (childctrl is ToolStripMenuItem && ((ToolStripMenuItem)childctrl).DropDownItems.Count > 0) {
                GetItemText_ToolStripMenuItem(Language, (ToolStripMenuItem)childctrl, resources, ignoreTags);
            } else if (childctrl is ToolStripDropDownItem && ((ToolStripDropDownItem)childctrl).DropDownItems.Count > 0) {
                GetItemText_ToolStripDropDownItem(Language, (ToolStripDropDownItem)childctrl, resources, ignoreTags);
            } else if (childctrl is ToolStripDropDownButton && ((ToolStripDropDownButton)childctrl).DropDownItems.Count > 0) {
                GetItemText_ToolStripDropDownButton(Language, (ToolStripDropDownButton)childctrl, resources, ignoreTags);
            }
        }

        /// <summary>
        /// Translation errors on a child are swallowed, and the finally block still descends into
        /// that child's items. Recursion follows only children of the same item type.
        /// </summary>
        public static void GetItemText_ToolStripDropDownItem(string Language, ToolStripDropDownItem ctrl, ComponentResourceManager resources, string[] ignoreTags = null) {
            foreach (ToolStripItem childctrl in ctrl.DropDownItems) {
                try {
                    try { 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags); } catch { }
                } finally {
                    if (childctrl is ToolStripDropDownItem) {
                        var ss = (ToolStripDropDownItem)childctrl;
                        if (ss.DropDownItems.Count > 0) {
                            GetItemText_ToolStripDropDownItem(Language, (ToolStripDropDownItem)childctrl, resources, ignoreTags);
                        }
                    }
                }
            }
        }
        public static void GetItemText_ToolStripDropDownButton(string Language, ToolStripDropDownButton ctrl, ComponentResourceManager resources, string[] ignoreTags = null) {
            foreach (ToolStripItem childctrl in ctrl.DropDownItems) {
                try {
                    try { 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags); } catch { }
                } finally {
                    if (childctrl is ToolStripDropDownButton) {
                        var ss = (ToolStripDropDownButton)childctrl;
                        if (ss.DropDownItems.Count > 0) {
                            GetItemText_ToolStripDropDownButton(Language, (ToolStripDropDownButton)childctrl, resources, ignoreTags);
                        }
                    }
                }
            }
        }
        public static void GetItemText_ToolStripMenuItem(string Language, ToolStripMenuItem ctrl, ComponentResourceManager resources, string[] ignoreTags = null) {
            foreach (ToolStripItem childctrl in ctrl.DropDownItems) {
                try {
                    try { 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags); } catch { }
                } finally {
                    if (childctrl is ToolStripMenuItem) {
                        var ss = (ToolStripMenuItem)childctrl;
                        if (ss.DropDownItems.Count > 0) {
                            GetItemText_ToolStripMenuItem(Language, (ToolStripMenuItem)childctrl, resources, ignoreTags);
                        }
                    }
                }
            }
        }

        /// <summary>
        /// 单个菜单项目翻译
        /// </summary>
        /// <param name="Language"></param>
        /// <param name="ctrl"></param>
        /// <param name="resources"></param>
        public static void 翻译替换相应语言标签(string Language, object ctrl, ComponentResourceManager resources, string fallback = null, string[] ignoreTags = null) {
            // The Tag is read through the GetValue extension, and a missing or null Tag becomes
            // "".
            var Tag = (ctrl.GetValue<object>("Tag") ?? "").ToString();
            // Items whose Tag is in ignoreTags or equals "不翻译" are left completely unchanged.
            if ((ignoreTags != null && ignoreTags.Contains(Tag)) || Tag == "不翻译") {
            } else {
                // Objects that expose both a Text and a HeaderText property are not handled here.
                var flag = ctrl.GetType().GetProperty("Text") != null && ctrl.GetType().GetProperty("HeaderText") != null;
                if (flag) return;
                // The lookup key is chosen in this order: a Tag starting "i18n" with those 4
                // characters removed, then a Name starting "i18n" likewise, and otherwise the
                // current Text. For example, Name "i18nSave" gives the key "Save".
                var magTag = ctrl.GetValue<object>("Tag") != null && Tag.StartsWith("i18n");
                var nameTag = false;
                if (!magTag) nameTag = ctrl.GetValue<object>("Name") != null && ctrl.GetValue<object>("Name").ToString().StartsWith("i18n");
                var ss = magTag ? Tag.Remove(0, 4) : nameTag ? ctrl.GetValue<object>("Name").ToString().Remove(0, 4) : ctrl.GetValue<object>("Text").ToString();
                if (string.IsNullOrWhiteSpace(ss)) return;

                var 数字标号 = string.Empty;
                // Uses the same leading number-and-dash rule as 翻译标签, so "2-Open" is looked up as
                // "Open" and written back with "2-" in front.
                if (ss.IndexOf("-") > 0 && ss.IndexOf("-") < 3) {
                    var 数字 = ss.Substring(0, ss.IndexOf("-"));
                    if (数字.IsNum()) {
                        数字标号 = ss.Substring(0, ss.IndexOf("-") + 1);
                        ss = ss.Substring(ss.IndexOf("-") + 1);
                    }
                }

                // The second argument is true only when the key came from an i18n Tag or Name.
                var res = Leng.GetOne(ss, magTag || nameTag);

                // A found record is written to Text when the object has that property, and
                // otherwise to HeaderText.
                if ((object)res != null) {
                    ss = 数字标号 + 翻译标签II(ss, Language, res);
                    if (ctrl.GetType().GetProperty("Text") != null)
                        ctrl.FieldSetValue<object>("Text", ss);
                    else if (ctrl.GetType().GetProperty("HeaderText") != null)
                        ctrl.FieldSetValue<object>("HeaderText", ss);
                } else {
                    // Misses are logged with the same file rule as in 翻译标签II.
                    if (I18nResourcesNoFoundLog2File) {
                        try {
                            if (ss.IsChinese())
                                File.AppendAllLines("i18n\\I18nResourcesNoFoundLog.chn.txt", new[] { ss.Replace(Environment.NewLine, "/r/n") });
                            else
                                File.AppendAllLines("i18n\\I18nResourcesNoFoundLog.txt", new[] { ss.Replace(Environment.NewLine, "/r/n") });
                        } catch { }

                    }

                    string tds = null;
                    try {
                        // The resource manager is consulted only for misses. A base name already
                        // cached as false is skipped, and an unknown one is tried and then cached
                        // as true.
                        if (existRes.TryGetValue(resources.BaseName, out var isExisted)) {
                            if (isExisted) {
                                tds = resources.GetString(ctrl.GetValue<object>("Name")?.ToString() + ".Text");
                            }
                        } else {
                            tds = resources.GetString(ctrl.GetValue<object>("Name")?.ToString() + ".Text");
                            existRes.Add(resources.BaseName, true);
                        }
                    } catch (Exception e) {
                        // Only an exception with this exact HResult marks the base name as false.
                        // Other failures leave the cache unchanged, so the lookup is tried again
                        // next time.
                        if (e.HResult == -2146233038) {
                            existRes.Add(resources.BaseName, false);
                        }
                    }
                    // A control tagged "noTrans" or "不翻译" is not reset to the designer text.
                    // Otherwise only a non-empty resource string and the fallback decide what
                    // happens.
                    if (!string.IsNullOrEmpty(tds) && (Tag != "noTrans" && Tag != "不翻译")) {
                        try {
                            ctrl.FieldSetValue<object>("Text", resources.GetString(ctrl.GetValue<object>("Name")?.ToString() + ".Text"));
                        } catch { }
                    } else if (!string.IsNullOrWhiteSpace(fallback)) {
                        ctrl.FieldSetValue<object>("Text", fallback);
                    }




                }

            }
        }

        /// <summary>
        /// 递归翻译菜单
        /// </summary>
        /// <param name="Controls1"></param>
        /// <param name="Language"></param>
        /// <param name="resources"></param>
        public static void 递归翻译菜单(Control Controls1, string Language = "", ComponentResourceManager resources = null, string[] ignoreTags = null) {
            // Without a resource manager, one is built for the control's own type. It is then
            // passed down so that nested controls use the same resources.
            resources = resources ?? new ComponentResourceManager(Controls1.GetType());

            if (Controls1.ContextMenuStrip != null) {
                foreach (var childctrl in Controls1.ContextMenuStrip.Items) {
                    递归翻译(Language, resources, childctrl, ignoreTags);
                }
            }

            // The switch compares the exact runtime type name, so a class derived from MenuStrip
            // goes to the default branch.
            switch (Controls1.GetType().Name) {
                case "MenuStrip":
                    foreach (var childctrl in ((MenuStrip)Controls1).Items) {
                        递归翻译(Language, resources, childctrl, ignoreTags);
                    }
                    break;

                default:
                    foreach (Control childctrl in Controls1.Controls) {
                        // In the default branch only strip and list children are visited. Their
                        // own Text is translated when non-empty, and then the recursion continues
                        // into them.
                        var flag5 = childctrl is MenuStrip || childctrl is ToolStrip || childctrl is ListControl;
                        if (flag5) {
                            try { if (childctrl.Text != null && !string.IsNullOrEmpty(childctrl.Text)) { 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags); } } catch { }
                            递归翻译菜单(childctrl, Language, resources, ignoreTags: ignoreTags);
                        }
                    }
                    break;
            }

        }

        /// <summary>
        /// TransTitleForeachPanelControls
        /// </summary>
        /// <param name="Controls1"></param>
        /// <param name="Language"></param>
        /// <param name="resources"></param>
        /// <param name="checktitle"></param>
        /// <param name="TransDgv"></param>
        /// <param name="TransDgvHideCols"></param>
        public static void TransTitleForeachPanelControls(Control Controls1, string Language = "", ComponentResourceManager resources = null, bool checktitle = true, bool TransDgv = true, bool TransDgvHideCols = false, string[] ignoreTags = null, bool TransDataSource = false) {
            // The resource manager built from the outer control's type is passed to every
            // recursive call. Child controls therefore fall back to their form's designer strings.
            if (resources == null) resources = new ComponentResourceManager(Controls1.GetType());

            // 文件本身文字
            if (checktitle && Controls1 is Form) {
                // For a form, the designer title "$this.Text" is read and used as the fallback, so
                // a title with no Di18n record is reset to the designer text. A failed read leaves
                // the fallback empty.
                var deftext = string.Empty;
                try { deftext = resources.GetString("$this.Text")?.ToString() ?? string.Empty; } catch (Exception ) { }
                翻译替换相应语言标签(Language, Controls1, resources, deftext, ignoreTags);
            }

            // ContextMenuStrip
            if (Controls1.ContextMenuStrip != null) {
                foreach (var childctrl in Controls1.ContextMenuStrip.Items) {
                    递归翻译(Language, resources, childctrl, ignoreTags);
                }
            }

            // Cases match the exact type name. Derived types, such as DorvolioComboBox, need their
            // own case, and any other unlisted type goes to the default branch.
            switch (Controls1.GetType().Name) {
                case "MenuStrip":
                    foreach (var childctrl in ((MenuStrip)Controls1).Items) {
                        递归翻译(Language, resources, childctrl, ignoreTags);
                    }
                    break;
                case "StatusStrip":
                    foreach (var childctrl in ((StatusStrip)Controls1).Items) {
                        递归翻译(Language, resources, childctrl, ignoreTags);
                    }
                    break;
                case "ToolStrip":
                    foreach (var childctrl in ((ToolStrip)Controls1).Items) {
                        递归翻译(Language, resources, childctrl, ignoreTags);
                    }
                    break;
                case "BindingNavigator":
                    foreach (var childctrl in ((BindingNavigator)Controls1).Items) {
                        递归翻译(Language, resources, childctrl, ignoreTags);
                    }
                    break;
                case "DataGridView":
                    if (TransDgv) {
                        foreach (DataGridViewColumn childctrl in ((DataGridView)Controls1).Columns) {
                            翻译替换相应语言标签DGV(Language, childctrl, TransDgvHideCols);
                        }
                    }
                    break;
                case "TabControl":
                    foreach (var childctrl in ((TabControl)Controls1).TabPages) {
                        翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                        // Each tab page's own text is translated first, and then its contents are
                        // walked with the same options.
                        TransTitleForeachPanelControls((Control)childctrl, Language, resources, checktitle, TransDgv, TransDgvHideCols, ignoreTags, TransDataSource);
                    }
                    break;
                case "ComboBox": {
                    var cb= ((ComboBox)Controls1);
                    // Non-bound lists are always rebuilt. A bound list of strings is replaced
                    // only when TransDataSource is set, by a plain list of the translated strings;
                    // a list bound to other items keeps its binding and value member.
                    if (cb.DataSource == null | TransDataSource) { 
                        var selectedIndex = cb.SelectedIndex;
                        var items = cb.Items.Cast<object>().ToList();
                        var itemsStr = new List<string>();
                        items.ForEach(x => itemsStr.Add(翻译标签(x.ToString(), Language)));
                        if (cb.DataSource == null) {
                            cb.Items.Clear();
                            cb.Items.AddRange(items.Select((x, i) => x is string ? (object)itemsStr[i] : x).ToArray());
                        } else if (items.All(x => x is string)) {
                            cb.DataSource = itemsStr;
                        }
                        // The selection is restored by index, since string items have been
                        // replaced by new strings. A previous -1 stays unselected.
                        cb.SelectedIndex = selectedIndex;
                    }
                    break;
                }
                case "DorvolioComboBox": {
                    var cb2 = ((DorvolioComboBox)Controls1);
                    if (cb2.DataSource == null | TransDataSource) {
                        var selectedIndex = cb2.SelectedIndex;
                        var items = cb2.Items.Cast<object>().ToList();
                        var itemsStr = new List<string>();
                        items.ForEach(x => itemsStr.Add(翻译标签(x.ToString(), Language)));
                        if (cb2.DataSource == null) {
                            cb2.Items.Clear();
                            cb2.Items.AddRange(itemsStr.ToArray());
                        } else if (items.All(x => x is string)) {
                            cb2.DataSource = itemsStr;
                        }
                        cb2.SelectedIndex = selectedIndex;
                    }
                    break;
                }
                case "ListBox": {
                    var lb = ((ListBox)Controls1);
                    if (lb.DataSource == null | TransDataSource) {
                        var selectedIndex = lb.SelectedIndex;
                        var items = lb.Items.Cast<object>().ToList();
                        var itemsStr = new List<string>();
                        items.ForEach(x => itemsStr.Add(翻译标签(x.ToString(), Language)));
                        if (lb.DataSource == null) {
                            lb.Items.Clear();
                            lb.Items.AddRange(itemsStr.ToArray());
                        } else if (items.All(x => x is string)) {
                            lb.DataSource = itemsStr;
                        }
                        lb.SelectedIndex = selectedIndex;
                    }
                    break;
                }
                case "CheckedListBox":
                    foreach (var childctrl in ((CheckedListBox)Controls1).Items) {
                        // String items are skipped. Other items go through the reflection-based
                        // translation, which reads their Tag, Name and Text.
                        if (childctrl is string) continue;
                        翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                    }
                    break;
                case "SplitContainer":
                    foreach (var childctrl in ((SplitContainer)Controls1).Panel1.Controls) {
                        // As in the TabControl case, ignoreTags is passed here, so panel
                        // children are translated with the caller's ignore list.
                        翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                        TransTitleForeachPanelControls((Control)childctrl, Language, resources, checktitle, TransDgv, TransDgvHideCols, ignoreTags, TransDataSource);
                    }
                    foreach (var childctrl in ((SplitContainer)Controls1).Panel2.Controls) {
                        翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                        TransTitleForeachPanelControls((Control)childctrl, Language, resources, checktitle, TransDgv, TransDgvHideCols, ignoreTags, TransDataSource);
                    }
                    break;
                case "Panel":
                    foreach (var childctrl in ((Panel)Controls1).Controls) {
                        // Text boxes inside a panel do not have their Text translated. The
                        // recursion into them still runs.
                        if (!(childctrl is TextBoxBase)) 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                        TransTitleForeachPanelControls((Control)childctrl, Language, resources, checktitle, TransDgv, TransDgvHideCols, ignoreTags, TransDataSource);
                    }
                    break;
                case "TableLayoutPanel":
                    foreach (var childctrl in ((TableLayoutPanel)Controls1).Controls) {
                        递归翻译(Language, resources, childctrl, ignoreTags);
                        TransTitleForeachPanelControls((Control)childctrl, Language, resources, checktitle, TransDgv, TransDgvHideCols, ignoreTags, TransDataSource);
                    }
                    break;
                default:
                    // 所有容器的字控件，且容器没有继续处理的。
                    foreach (Control childctrl in Controls1.Controls) {
                        // Buttons, labels, check boxes and radio buttons are translated directly,
                        // without any recursion.
                        if (childctrl is Button || childctrl is Label || childctrl is CheckBox || childctrl is RadioButton) {
                            翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                        } else {
                            var flag = childctrl is MenuStrip || childctrl is ToolStrip || childctrl is ListControl;

                            var flag2 = childctrl is BindingNavigator || childctrl is GroupBox || childctrl is DataGridView || childctrl is SplitContainer || childctrl is TabControl || childctrl is Panel || childctrl is TableLayoutPanel || childctrl is UserControl;
                            // && binds tighter than ||, so strip and list controls are always
                            // visited. The listed containers are visited only when they have
                            // children.
                            if (flag || flag2 && (childctrl.HasChildren || childctrl.Controls.Count > 0)) {
                                try { if (childctrl.Text != null && !string.IsNullOrEmpty(childctrl.Text)) { 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags); } } catch { }
                                TransTitleForeachPanelControls(childctrl, Language, resources, checktitle, TransDgv, TransDgvHideCols, ignoreTags, TransDataSource);
                            }
                        }
                    }
                    break;
            }

        }



        /// <summary>
        /// 通过MenuStrip找开关 (传入ComponentResourceManager)
        /// </summary>
        /// <param name="formA"></param>
        /// <param name="gstrAppCulture"></param>
        /// <param name="checktitle"></param>
        /// <param name="TransDgv"></param>
        /// <param name="TransDgvHideCols"></param>
        public static bool MenuChangeLanguage(this Form formA, string gstrAppCulture, bool checktitle = true, bool TransDgv = true, bool TransDgvHideCols = false, bool TransDataSource = false) {
            try {
                // "reload" reloads the Leng data and keeps the current culture name, so the form
                // is translated again in its present language.
                if (gstrAppCulture == "reload") {
                    Leng.Reload();
                    gstrAppCulture = Thread.CurrentThread.CurrentUICulture.Name;
                }

                // null and "zh" are mapped to "", the invariant culture. Its empty name then
                // selects the Chinese values in 翻译标签II.
                if(gstrAppCulture == null || gstrAppCulture == "zh") { gstrAppCulture = ""; }

                // Only the calling thread's UI culture is changed. It must be set before
                // TransFrom, because every lookup made with an empty language reads this culture.
                Thread.CurrentThread.CurrentUICulture = new System.Globalization.CultureInfo(gstrAppCulture);

                formA.TransFrom(checktitle, TransDgv, TransDgvHideCols, TransDataSource);

                // 翻译:语言切换成功
                ToastUlti.ShowToast("切换语言" + (gstrAppCulture == "" ? "中文" : Thread.CurrentThread.CurrentUICulture.DisplayName), AlertType.Success, formA);

                return true;
            } catch (Exception ex) {
                // Any failure, such as a culture name CultureInfo rejects, is shown in a message
                // box and reported as false. A culture set before the failure stays in place.
                MessageBox.Show(formA, ex.Message);
                return false;
            }
        }

        public static void TransFrom(this Form formA, bool checktitle = true, bool TransDgv = true, bool TransDgvHideCols = false, bool TransDataSource = false) {
            Debug.WriteLine(" -- TransFrom --");
            // The language is left empty, so the whole form is translated into the current UI
            // culture, using resources built for the form's type.
            TransTitleForeachPanelControls(formA, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, TransDataSource: TransDataSource);
            Debug.WriteLine(" -- TransFrom end --");
        }

        public static void TransMenu(this Form formA, string[] ignoreTags = null) {
            Debug.WriteLine(" -- TransMenu --");
            // Translates only the form's menu, tool-strip and list parts, in the current UI
            // culture.
            递归翻译菜单(formA, ignoreTags: ignoreTags);
            Debug.WriteLine(" -- TransMenu end --");
        }
        /// <summary>
        /// Maps each enum value to its Description, or its name when there is none, translated into
        /// the current UI culture.
        /// </summary>
        public static Dictionary<int, string> GetEnumToDictI18n(this Type type) {
            Dictionary<int, string> dic = new Dictionary<int, string>();
            Array enumValues = Enum.GetValues(type);
            // Each value is unboxed to int, so the enum's underlying type must allow that.
            foreach (int enumValue in enumValues) {
                var name = Enum.GetName(type, enumValue);
                FieldInfo fieldInfo = type.GetField(name);
                object[] attrs = fieldInfo.GetCustomAttributes(typeof(DescriptionAttribute), true);
                if (attrs != null && attrs.Length > 0) {
                    foreach (DescriptionAttribute attr in attrs) {
                        dic.Add(enumValue, (attr.Description??name).ToI18nText());
                    }
                } else {
                    dic.Add(enumValue, name.ToI18nText());
                }
            }
            return dic;
        }

        /// <summary>
        /// 注意 type需要转化成非nullable类型
        /// </summary>
        public static bool IsEnum(this Type type) {
            // A null type gives false. A Nullable<T> is unwrapped first, so int? of an enum counts
            // as an enum.
            bool result = false;
            if (type != null) {
                type = Nullable.GetUnderlyingType(type) ?? type; //尝试获取 type 参数所表示的类型中 可为 null 的基础类型的类型参数。
                result = type.IsEnum;
            }
            return result;
        }

        public static List<SelectedItem> ToSelectListI18n(this Type type,
            SelectedItem additionalItem = null,
            int skip = 0,
            int take = 0,
            string language = "",
            bool notTrans = false,
            char? splitChar = null,
            bool orderByName = false,
            string skipStart = null) {
            // additionalItem, when given, is placed first. It therefore counts toward skip and
            // take, and it is sorted with the rest when orderByName is set.
            var selectItems = new List<SelectedItem>();
            if (additionalItem != null) {
                selectItems.Add(additionalItem);
            }
            // For a type that is not an enum, only additionalItem (or an empty list) is returned.
            if (type.IsEnum()) {
                var tempType = Nullable.GetUnderlyingType(type) ?? type;
                var enumValues = Enum.GetValues(tempType);
                foreach (int enumValue in enumValues) {
                    var name = Enum.GetName(tempType, enumValue);
                    FieldInfo fieldInfo = tempType.GetField(name);
                    object[] attrs = fieldInfo.GetCustomAttributes(typeof(DescriptionAttribute), true);
                    var valueTemp = Enum.ToObject(tempType, enumValue);
                    var desc = string.Empty;
                    if (attrs != null && attrs.Length > 0) {
                        foreach (DescriptionAttribute attr in attrs) {
                            // Unless notTrans is set, the text is translated into the given
                            // language, or into the current UI culture when language is empty.
                            desc = notTrans ? (attr.Description ?? name) : (attr.Description ?? name).ToI18nText(language);
                        }
                    } else {
                        desc = notTrans ? name : name.ToI18nText(language);
                    }
                    // With splitChar ':' a text such as "Admin: Users" gives "Admin" as the first
                    // constructor argument and "Users" as the text. Parts after a second separator
                    // are dropped.
                    if (splitChar.HasValue && desc.Contains(splitChar.ToString())) { //分组
                        var zu = desc.Split(splitChar.Value);
                        desc = zu[1].Trim();
                        var zuname = zu[0].Trim();
                        selectItems.Add(new SelectedItem(zuname, desc, valueTemp));
                    } else {
                        selectItems.Add(new SelectedItem(enumValue.ToString(), desc, valueTemp));
                    }
                }
            }
            // The steps run in a fixed order: the skipStart filter, then skip, then take, then
            // sorting. Paging therefore follows enum order, and only the page that remains is
            // sorted.
            IEnumerable<SelectedItem> returnOne = selectItems;
            if (!string.IsNullOrEmpty(skipStart)) {
                returnOne = returnOne.Where(x => !x.Text.StartsWith(skipStart)).ToArray();
            }
            // A value of zero or less leaves the sequence uncut.
            if (skip > 0) returnOne = returnOne.Skip(skip);
            if (take > 0) returnOne = returnOne.Take(take);
            // Sorting compares Text with the default string comparer of the current culture.
            if (orderByName) returnOne = returnOne.OrderBy(x => x.Text);
            var returnOne2 = returnOne.ToList();
            return returnOne2;
        }


    }

}
