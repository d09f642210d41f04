/*
 * Translates Windows Forms screens, data-grid and data-table headers, and enum option lists into a
 * chosen language. Every string is looked up through DORVOLIO.i18n.Leng.GetOne, and 翻译标签II then
 * picks the matching language column. A language menu built from List多语言菜单 calls
 * MenuChangeLanguage, which sets the current thread's UI culture and then runs TransFrom.
 * TransFrom starts TransTitleForeachPanelControls, which walks the control tree by exact type name
 * and hands each text to 翻译替换相应语言标签, 翻译替换相应语言标签DGV or 翻译标签. These are called with an empty
 * language, and 翻译标签II then reads the thread culture, so the culture must be set before the walk.
 * Missed lookups can be logged to files, and labels may fall back to their designer resource text.
 */
using BootstrapBlazor.Components;
using Rookie.Component;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace DORVOLIO;

public static class i18nExtensions
{
    /// <summary>
    /// Entries for the language menu. Title becomes the sub-item text and 菜单执行 is the string each
    /// click passes to the change-language callback. With 附加多语言菜单 that callback is
    /// MenuChangeLanguage, where "reload" reloads the resources and the empty string becomes
    /// CultureInfo(""), the invariant culture. The capacity of 12 matches the 12 entries.
    /// </summary>
    public static List<MenuDorvolio2> List多语言菜单 = new(12) {
                new() { Title = "中文", 菜单执行="" },
                new() { Title = "西班牙语",菜单执行="es-ES" },
                new() { Title = "英文", 菜单执行="en" },
                new() { Title = "法语", 菜单执行="fr" },
                new() { Title = "加泰罗尼亚语", 菜单执行="ca" },
                new() { Title = "繁体中文", 菜单执行="zh-CHT" },
                new() { Title = "葡萄牙语", 菜单执行="pt" },
                new() { Title = "意大利语", 菜单执行="it" },
                new() { Title = "德语", 菜单执行="de" },
                new() { Title = "波兰语", 菜单执行="pl" },
                new() { Title = "罗马尼亚语", 菜单执行="ro" },
                new() { Title = "刷新", 菜单执行="reload" },
            };

    /// <summary>
    /// When true, a key that has no entry is appended to a text file under the relative folder
    /// i18n. Chinese text goes to one file and other text to a second file.
    /// </summary>
    public static bool I18nResourcesNoFoundLog2File { get; set; }
    public static bool I18nResourcesNoFoundLog2FileOnlyChinese { get; set; }

    #region 2021-09-02 
    /// <summary>
    /// 通用附加多语言菜单
    /// </summary>
    public static void 附加多语言菜单(this Form formA,
        MenuStrip MenuStrip = null,
        BindingNavigator BindingNavigator = null,
        StatusStrip StatusStrip = null,
        bool checktitle = true,
        bool TransDgv = true,
        bool TransDgvHideCols = false,
        Func<bool> FuncBefore=null,
        Func<bool> FuncAfter=null)
    {
        // The delegate runs FuncBefore, then MenuChangeLanguage, then FuncAfter, and returns true
        // every time. The bool results of FuncBefore, FuncAfter and MenuChangeLanguage are not
        // checked, so a false from FuncBefore does not stop the change.
        动态附加多语言菜单(formA, MenuStrip, BindingNavigator, StatusStrip,
            MenuChangeLanguage: (语言) =>
            {
                FuncBefore?.Invoke();
                MenuChangeLanguage(formA, 语言, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols);
                FuncAfter?.Invoke();
                return true;
            }
            );
    }


    /// <summary>
    /// 动态附加多语言菜单
    /// </summary>
    public static void 动态附加多语言菜单(this Form formA,
        MenuStrip MenuStrip1 = null,
        BindingNavigator MenuStrip2 = null,
        StatusStrip StatusStrip = null,
        Func<string, bool> MenuChangeLanguage = null)
    {

        // name is used both as the parent item's Name and as the prefix of every sub-item's Name
        // and Tag. For example, the entry titled "英文" with no Name gets the Name and Tag
        // "多语言菜单英文".
        string name = "多语言菜单";
        var tsmi_Language = new ToolStripMenuItem() { Name = name, Text = "语言" };
        foreach (var item in List多语言菜单)
        {
            // A failure while building one entry is swallowed, so the remaining languages are
            // still added.
            try
            {
                var trsmi_Item = new ToolStripMenuItem
                {
                    Name = name + (item.Name ?? item.Title)
                    ,
                    Text = item.Title
                    ,
                    Tag = name + (item.Name ?? item.Title)
                };
                // The lambda captures the loop variable item, so each sub-item passes its own 菜单执行
                // value to MenuChangeLanguage when clicked.
                tsmi_Language.AddMenuAndHandler(trsmi_Item, (s, e) => MenuChangeLanguage(item.菜单执行));
            }
            catch (Exception) { }
        }

        // A new MenuStrip is created only when no strip of any kind was given. It is named "menu"
        // plus the form name and becomes the form's MainMenuStrip, so the language menu always has
        // a host.
        if (MenuStrip1 == null && MenuStrip2 == null && StatusStrip == null)
        {
            MenuStrip1 = new MenuStrip { Name = "menu" + formA.Name, Text = "菜单" };
            formA.Controls.Add(MenuStrip1);
            formA.MainMenuStrip = MenuStrip1;
        }

        MenuStrip1?.Items.Add(tsmi_Language);
        MenuStrip2?.Items.Add(tsmi_Language);
        StatusStrip?.Items.Add(tsmi_Language);
    }

    #endregion

    #region 多语言核心翻译函数

    /// <summary>
    /// 判断系统是否使用的中文
    /// </summary>
    /// <returns></returns>
    public static bool IsChnUICulture()
        => System.Threading.Thread.CurrentThread.CurrentUICulture.Name.StartsWith("zh");

    /// <summary>
    /// 名称别名,实际使用的是 翻译标签
    /// </summary>
    public static string ToI18nText(this string HeaderText, string Language = "")
        => 翻译标签(HeaderText, Language);

    /// <summary>
    /// 翻译标签
    /// </summary>
    public static string 翻译标签(this string HeaderText, string Language = "")
    {
        string 序号 = string.Empty;

        //类似特殊标识为了排序的标签，如"1-XXXX"，"2-XXXX"
        if (HeaderText.IndexOf("-") > 0 && HeaderText.IndexOf("-") < 3)//序号位数  1 - 99 
        {
            // The text before the dash is a candidate sort number. For "12-Name" the dash is at
            // index 2, which passes the 1..2 range check, and the candidate is "12". For
            // "123-Name" the dash index is 3, so nothing is split.
            var 序号或不是 = HeaderText.Substring(0, HeaderText.IndexOf("-"));
            if (序号或不是.IsNum()) //判断截取的是不是数字
            {
                // 序号 keeps the dash, so "1-Save" splits into the prefix "1-" and the key "Save".
                序号 = HeaderText.Substring(0, HeaderText.IndexOf("-") + 1);
                HeaderText = HeaderText.Substring(HeaderText.IndexOf("-") + 1);
            }
        }
        // The lookup uses the text without its number prefix. A null result is handled in 翻译标签II.
        DORVOLIO.i18n.Di18n res = DORVOLIO.i18n.Leng.GetOne(HeaderText);

        // The prefix is put back in front of the result. "1-Save" becomes "1-" plus the
        // translation of "Save". If "Save" has no entry, the result is "1-Save" again.
        HeaderText = 序号 + 翻译标签II(HeaderText, Language, res);
        return HeaderText;
    }

    /// <summary>
    /// 翻译标签II
    /// </summary>
    /// <returns></returns>
    public static string 翻译标签II(string HeaderText, string Language, DORVOLIO.i18n.Di18n res)
    {
        // With no entry, the text is returned as given, after optional logging.
        if (res != null)
        {
            // An empty language means the current thread UI culture. This is how
            // MenuChangeLanguage and TransFrom reach this method: they set the culture first and
            // then pass "".
            Language = string.IsNullOrEmpty(Language) ? System.Threading.Thread.CurrentThread.CurrentUICulture.Name : Language;

            // Culture names must match exactly. "en" selects ValueEN, but "en-US" falls to the
            // default arm and returns ValueCN. The invariant culture's empty name also lands on
            // ValueCN.
            HeaderText = Language switch
            {//切换语言后的文本
                "es" => res.ValueES,
                "es-ES" => res.ValueES,
                "en" => res.ValueEN,
                "fr" => res.ValueFR,
                "fr-FR" => res.ValueFR,
                "ca" => res.ValueCA,
                "zh-CHT" => res.ValueZhCHT,
                "pt" => res.ValuePT,
                "it" => res.ValueIT,
                "de" => res.ValueDE,
                "pl" => res.ValuePL,
                "ro" => res.ValueRO,
                _ => res.ValueCN,
            };
        }
        else
        {
            // Only misses are logged. The file name depends on IsChinese.
            if (I18nResourcesNoFoundLog2File)
            {
                try
                {
                    if (HeaderText.IsChinese())
                    {
                        // Line breaks in the key are replaced with the literal characters "/r/n",
                        // so a multi-line key takes one log line. Any I/O failure, such as a
                        // missing i18n folder, is swallowed by the catch.
                        System.IO.File.AppendAllLines(@"i18n\I18nResourcesNoFoundLog.chn.txt", new string[] { HeaderText.Replace(Environment.NewLine, "/r/n") });
                    }
                    else
                    {
                        System.IO.File.AppendAllLines(@"i18n\I18nResourcesNoFoundLog.txt", new string[] { HeaderText.Replace(Environment.NewLine, "/r/n") });
                    }
                }
                catch { }
            }
        }
        // When an entry exists but the chosen language's value is null, the ValueCN text is
        // returned instead.
        return HeaderText ?? res.ValueCN;
    }

    #region 翻译-DataGridView

    /// <summary>
    /// Translates every column header of a grid using the current UI culture. Hidden columns are
    /// included only when TransDgvHideCols is set.
    /// </summary>
    public static void 翻译DGV(DataGridView dgv, bool TransDgvHideCols = false)
    {
        foreach (DataGridViewColumn ctrl in dgv.Columns)
        {
            翻译替换相应语言标签DGV(Language: "", ctrl, TransDgvHideCols);
        }
    }

    /// <summary>
    /// 翻译替换相应语言标签 DGV
    /// </summary>
    /// <param name="Language">语言</param>
    /// <param name="ctrl">Label</param>
    public static void 翻译替换相应语言标签DGV(string Language, DataGridViewColumn ctrl, bool TransDgvHideCols = false)
    {
        // A column is skipped when it is hidden and hidden columns are not requested, or when its
        // Tag reads "不翻译".
        if (!(TransDgvHideCols || ctrl.Visible) || ctrl.Tag?.ToString() == "不翻译")
        {
            return;
        }
        var Name = ctrl.Name;
        // The prefix here uses a dot, for example "1.Name" or "12.Name". The dot must sit at index
        // 1 or 2 and the header must be longer than 2 characters. Unlike the dash prefix, the part
        // before the dot is not checked to be numeric.
        string 序号 = ctrl.GetType().GetProperty("HeaderText") != null && (ctrl.HeaderText.ToString().Length > 2 && ctrl.HeaderText.ToString().IndexOf(".") > 0 && ctrl.HeaderText.ToString().IndexOf(".") < 3) ? ctrl.HeaderText.ToString().Substring(0, ctrl.HeaderText.ToString().IndexOf(".") + 1) : "";//特殊标识为了排序的标签，如"1.XXXX"，"2.XXXX"
        // The column's Name is tried first. GetOne receives true here, which is the same flag the
        // label translator passes for i18n-prefixed keys.
        DORVOLIO.i18n.Di18n res = DORVOLIO.i18n.Leng.GetOne(Name, true);
        // If the Name has no entry, the header text is used as the key, with the dot prefix
        // removed.
        if (res == null && ctrl.GetType().GetProperty("HeaderText") != null)
        {
            Name = string.IsNullOrWhiteSpace(序号) ? ctrl.HeaderText : ctrl.HeaderText.Replace(序号, "");
            res = DORVOLIO.i18n.Leng.GetOne(Name);
        }
        // When both lookups miss, 翻译标签II returns Name unchanged, which may be the column Name and
        // not the original header.
        ctrl.HeaderText = 翻译标签II(Name, Language, res);

        // The prefix is added back only if the result does not already start with it. This stops
        // repeated language switches from stacking prefixes such as "1.1.Name".
        if (!string.IsNullOrEmpty(序号) && !ctrl.HeaderText.ToString().StartsWith(序号))
        {
            ctrl.HeaderText = 序号 + ctrl.HeaderText;
        }
    }

    #endregion

    #region 翻译-DataTable

    /// <summary>
    /// 翻译DataTable
    /// 这样传最直接 this System.Data.DataTable Table
    /// </summary>
    /// <param name="Table"></param>
    /// <returns></returns>
    public static DataTable 翻译DataTable(ref DataTable Table, string Language = "")
    {
        // The table is changed in place, and the same reference is returned for chaining.
        foreach (DataColumn ctrl in Table.Columns)
        {
            翻译替换相应语言标签DataTable(Language, ctrl);
        }
        return Table;
    }

    /// <summary>
    /// 翻译替换相应语言 DataTable
    /// </summary>
    /// <param name="Language">语言</param>
    /// <param name="ctrl">Table</param>
    public static void 翻译替换相应语言标签DataTable(string Language, DataColumn ctrl)
    {
        // Here the skip marker is compared with ColumnName, not with a Tag.
        if (ctrl.ColumnName == "不翻译")
        {
            return;
        }
        var Name = ctrl.Caption;
        // Only a one-character prefix is recognized, because character 1 must be the dot. "3.Qty"
        // yields "3." and the key "Qty", while "12.Qty" yields no prefix.
        string 序号 = ctrl.GetType().GetProperty("Caption") != null && (ctrl.Caption.ToString().Length > 2 && ctrl.Caption.ToString().Substring(1, 1) == ".") ? ctrl.Caption.ToString().Substring(0, 2) : "";//特殊标识为了排序的标签，如"1.XXXX"，"2.XXXX"
        if (!string.IsNullOrEmpty(序号)) Name = Name.Substring(序号.Length);
        // The caption without its prefix is the key for the first lookup.
        DORVOLIO.i18n.Di18n res = DORVOLIO.i18n.Leng.GetOne(Name, true);
        if (res == null && ctrl.GetType().GetProperty("HeaderText") != null)
        {
            Name = ctrl.Caption;
            res = DORVOLIO.i18n.Leng.GetOne(Name);
        }
        // On a miss, the caption is returned without its prefix, and the next step restores the
        // prefix.
        ctrl.Caption = 翻译标签II(Name, Language, res);

        // The prefix is restored unless the result already starts with it, so repeated calls do
        // not build up prefixes.
        if (!string.IsNullOrEmpty(序号) && !ctrl.Caption.ToString().StartsWith(序号))
        {
            ctrl.Caption = 序号 + ctrl.Caption;
        }
    }

    #endregion

    #region 翻译-菜单

    /// <summary>
    /// 多语言 递归翻译 检查MenuStrip中含有常见的几种控件
    /// </summary>
    public static void 递归翻译(string Language, System.ComponentModel.ComponentResourceManager resources, object childctrl, string[] ignoreTags = null)
    {
        // The item's own text is translated first, before its sub-items.
        翻译替换相应语言标签(Language, childctrl, resources, null, ignoreTags);

        // ToolStripMenuItem is a ToolStripDropDownItem, so it is tested first and walked by the
        // menu-item walker. Other drop-down items with sub-items go to the more general walker.
        // Items without sub-items stop here.
        if (childctrl is ToolStripMenuItem && ((ToolStripMenuItem)childctrl).DropDownItems.Count > 0)
        {
            GetItemText_ToolStripMenuItem(Language, (ToolStripMenuItem)childctrl, resources, ignoreTags);
        }
        else if (childctrl is ToolStripDropDownItem && ((ToolStripDropDownItem)childctrl).DropDownItems.Count > 0)
        {
            GetItemText_ToolStripDropDownItem(Language, (ToolStripDropDownItem)childctrl, resources, ignoreTags);
        }
        else if (childctrl is ToolStripDropDownButton && ((ToolStripDropDownButton)childctrl).DropDownItems.Count > 0)
        {
            GetItemText_ToolStripDropDownButton(Language, (ToolStripDropDownButton)childctrl, resources, ignoreTags);
        }
    }
    /// <summary>
    /// 多语言 递归翻译 检查ToolStripDropDownItem中含有常见的几种控件
    /// </summary>
    public static void GetItemText_ToolStripDropDownItem(string Language, ToolStripDropDownItem ctrl, System.ComponentModel.ComponentResourceManager resources, string[] ignoreTags = null)
    {
        // This walker recurses into every drop-down item with children, menu items included.
        foreach (var childctrl in ctrl.DropDownItems)
        {
            // A failure on one item is swallowed. The finally block still descends into that
            // item's children, so one bad label does not cut off a whole submenu.
            try
            {
                翻译替换相应语言标签(Language, childctrl, resources, null, ignoreTags);
            }
            catch { }
            finally
            {
                // Only children that are themselves drop-down items can have sub-items to walk.
                if (childctrl is ToolStripDropDownItem)
                {
                    ToolStripDropDownItem childctrlItem = (ToolStripDropDownItem)childctrl;
                    if (childctrlItem.DropDownItems.Count > 0)
                    {
                        GetItemText_ToolStripDropDownItem(Language, (ToolStripDropDownItem)childctrl, resources, ignoreTags);
                    }
                }

            }
        }
    }
    /// <summary>
    /// 检查ToolStripDropDownButton中含有常见的几种控件
    /// </summary>
    public static void GetItemText_ToolStripDropDownButton(string Language, ToolStripDropDownButton ctrl, System.ComponentModel.ComponentResourceManager resources, string[] ignoreTags = null)
    {
        // This walker recurses only into nested ToolStripDropDownButton children. Other kinds of
        // sub-menus below it are translated at their own level but not walked further.
        foreach (var childctrl in ctrl.DropDownItems)
        {
            try
            {
                翻译替换相应语言标签(Language, childctrl, resources, null, ignoreTags);
            }
            catch { }
            finally
            {
                // Other child types are translated but not descended into.
                if (childctrl is ToolStripDropDownButton)
                {
                    var childctrlItem = (ToolStripDropDownButton)childctrl;
                    if (childctrlItem.DropDownItems.Count > 0)
                    {
                        GetItemText_ToolStripDropDownButton(Language, (ToolStripDropDownButton)childctrl, resources, ignoreTags);
                    }
                }

            }
        }
    }
    /// <summary>
    /// 检查ToolStripMenuItem中含有常见的几种控件
    /// </summary>
    public static void GetItemText_ToolStripMenuItem(string Language, ToolStripMenuItem ctrl, System.ComponentModel.ComponentResourceManager resources, string[] ignoreTags = null)
    {
        // Separators and other non-menu items in the list are still passed to the label
        // translator. One with an empty Text and no i18n-prefixed Tag or Name returns early there
        // because its key is blank.
        foreach (var childctrl in ctrl.DropDownItems)
        {
            try
            {
                翻译替换相应语言标签(Language, childctrl, resources, null, ignoreTags);
            }
            catch { }
            finally
            {
                // Only menu items that have their own drop-downs are walked further.
                if (childctrl is ToolStripMenuItem)
                {
                    var childctrlMenuItem = (ToolStripMenuItem)childctrl;
                    if (childctrlMenuItem.DropDownItems.Count > 0)
                    {
                        GetItemText_ToolStripMenuItem(Language, (ToolStripMenuItem)childctrl, resources, ignoreTags);
                    }
                }
            }
        }
    }
    /// <summary>
    /// 翻译替换相应语言标签
    /// </summary>
    /// <param name="Language">语言</param>
    /// <param name="ctrl">Label</param>
    public static void 翻译替换相应语言标签(string Language, object ctrl, System.ComponentModel.ComponentResourceManager resources, string fallback = null, string[] ignoreTags = null)
    {
        //2022-12-29 1、判断变量 2、模具内部用的是 i18nTag
        //模具:保留为了DLL兼容;主程序:重写标签属性涉及的TB太多
        var Tag = (ctrl.GetValue("Tag") ?? "").ToString();
        // An object is skipped if its Tag is in ignoreTags, if its Tag is "不翻译", or if it exposes
        // both a Text and a HeaderText property.
        if (ignoreTags?.Contains(Tag) == true || Tag == "不翻译" || (ctrl.GetType().GetProperty("Text") != null && ctrl.GetType().GetProperty("HeaderText") != null))
        {
            return;
        }
        // i18nTag takes priority over i18nName. The Name is checked only when the Tag does not
        // start with "i18n".
        var i18nTag = ctrl.GetValue("Tag") != null && Tag.StartsWith("i18n");
        var i18nName = false;
        if (!i18nTag)
        {
            i18nName = ctrl.GetValue("Name") != null && ctrl.GetValue("Name").ToString().StartsWith("i18n");
        }
        // The key comes from the Tag after its 4-character "i18n" prefix, or else from the Name
        // after that prefix, or else from the Text. For example, the Tag "i18nSave" gives the key
        // "Save" whatever the control shows.
        var Name = i18nTag ? Tag.Remove(0, 4) : i18nName ? ctrl.GetValue("Name").ToString().Remove(0, 4) : ctrl.GetValue("Text").ToString();//模具用的是 i18nTag , TEST暂时从TAG获取做兼容处理
        // Blank keys are never looked up, and the object is left untouched.
        if (string.IsNullOrWhiteSpace(Name))
        {
            return;
        }
        string 序号 = string.Empty;
        // The dash prefix is handled the same way as in 翻译标签: a 1- or 2-character numeric prefix
        // such as "1-" is removed before lookup and kept in 序号.
        if (Name.IndexOf("-") > 0 && Name.IndexOf("-") < 3)//特殊标识为了排序的标签，如"1-XXXX"，"2-XXXX"
        {
            var 序号或不是 = Name.Substring(0, Name.IndexOf("-"));
            if (序号或不是.IsNum()) //判断截取的是不是数字
            {
                序号 = Name.Substring(0, Name.IndexOf("-") + 1);
                Name = Name.Substring(Name.IndexOf("-") + 1);
            }
        }
        // The second argument is true only when the key came from an i18n-prefixed Tag or Name.
        DORVOLIO.i18n.Di18n res = DORVOLIO.i18n.Leng.GetOne(Name, i18nTag | i18nName);
        if (res != null)
        {
            Name = 序号 + 翻译标签II(Name, Language, res);
            // Text is preferred when the object has it, and HeaderText is used otherwise. The
            // value is written with FieldSetValue.
            if (ctrl.GetType().GetProperty("Text") != null)
            {
                ctrl.FieldSetValue("Text", Name);
            }
            else if (ctrl.GetType().GetProperty("HeaderText") != null)
            {
                ctrl.FieldSetValue("HeaderText", Name);
            }
        }
        else
        {
            // On a miss, the key is logged the same way as in 翻译标签II.
            if (I18nResourcesNoFoundLog2File)
            {
                try
                {
                    if (Name.IsChinese())
                    {
                        System.IO.File.AppendAllLines(@"i18n\I18nResourcesNoFoundLog.chn.txt", new string[] { Name.Replace(Environment.NewLine, "/r/n") });
                    }
                    else
                    {
                        System.IO.File.AppendAllLines(@"i18n\I18nResourcesNoFoundLog.txt", new string[] { Name.Replace(Environment.NewLine, "/r/n") });
                    }
                }
                catch { }
            }

            //判断 Control是否在Resources.resx存在 控件域
            string? textCtrls = null;
            // GetString can throw when the resource manager has no resources at all, for example
            // for a type without a designer resource file. That is swallowed and treated as no
            // text.
            try
            {
                textCtrls = resources.GetString(ctrl.GetValue("Name")?.ToString() + ".Text");
            }
            catch { }//存在没有 $this.Text
            // The designer text stored under "<Name>.Text" is restored, so a label switched to a
            // language that lacks an entry goes back to its original text. A Tag of "noTrans"
            // blocks this restore, and in that case the fallback is not used either.
            if (!string.IsNullOrEmpty(textCtrls) && (Tag != "noTrans" && Tag != "不翻译"))
            {
                ctrl.FieldSetValue("Text", resources.GetString(ctrl.GetValue("Name")?.ToString() + ".Text"));
            }
            else if (fallback != null)
            {
                ctrl.FieldSetValue("Text", fallback);
            }
        }
    }

    /// <summary>
    /// 多语言菜单翻译 递归翻译 检查MenuStrip中含有常见的几种控件
    /// 作用:用于代码生成的菜单
    /// </summary>
    public static void 递归翻译菜单(Control Controls1, string Language = "", System.ComponentModel.ComponentResourceManager resources = null, string[]? ignoreTags = null)
    {
        // Without a resource manager, one is built from the control's own type, so the designer
        // fallback reads that type's resources.
        resources ??= new System.ComponentModel.ComponentResourceManager(Controls1.GetType());
        // Context-menu items are walked the same way as menu items.
        if (Controls1.ContextMenuStrip != null)
        {
            foreach (var item in Controls1.ContextMenuStrip.Items)
            {
                递归翻译(Language, resources, item, ignoreTags);
            }
        }

        // The switch compares the exact runtime type name, so a class derived from MenuStrip falls
        // to the default branch.
        switch (Controls1.GetType().Name)
        {
            case nameof(MenuStrip):
                var MenuStripItems = ((MenuStrip)Controls1).Items;
        foreach (var childctrl in MenuStripItems)
                {
                    递归翻译(Language, resources, childctrl, ignoreTags);//多语言 递归翻译
                }
                break;
            default:
                // Only menu strips, tool strips and list controls are followed here. Buttons,
                // labels and other controls are not touched by this menu-only pass.
                foreach (System.Windows.Forms.Control childctrl in Controls1.Controls)
                {
                    // MenuStrip and StatusStrip derive from ToolStrip, so any strip child passes
                    // this test.
                    if (childctrl is MenuStrip || childctrl is ToolStrip || childctrl is ListControl)
                    {
                        try
                        {
                            if (childctrl.Text != null && !string.IsNullOrEmpty(childctrl.Text))
                            {
                                翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                            }
                        }
                        catch { }
                        // The walk recurses whether or not the child's own text was translated.
                        递归翻译菜单(childctrl, Language, resources, ignoreTags);//多语言 递归翻译
                    }
                }
                break;
        }
    }

    #endregion


    #region 翻译-界面

    /// <summary>
    /// 递归翻译所有控件
    /// TabControl1.TabPages写在了其他 继承面板内
    /// 
    /// </summary>
    /// <param name="Controls1">窗体控件</param>
    /// <param name="Language">当前语言</param>
    /// <param name="checktitle">默认翻译不翻译标题</param>
    /// <param name="TransDgv">默认翻译Dgv的可见部分内容</param>
    /// <param name="TransDgvHideCols">默认翻译Dgv不可见部分内容</param>
    /// <param name="ignoreTags">不被翻译的Tag</param>
    /// <param name="TransDataSource">默认不翻译ComboBox ListBox数据源的文本</param> 
    public static void TransTitleForeachPanelControls(this Control Controls1, string Language = "", System.ComponentModel.ComponentResourceManager resources = null, bool checktitle = true, bool TransDgv = true, bool TransDgvHideCols = false, string[]? ignoreTags = null, bool TransDataSource = false)
    {

        // The resource manager is built once at the top and passed down to every recursive call,
        // so children use the form's resources.
        resources ??= new System.ComponentModel.ComponentResourceManager(Controls1.GetType());
        // Only a Form's title is handled here. Nested controls are never treated as titles, even
        // though checktitle is passed down to them.
        if (checktitle && Controls1 is Form)
        {//翻译窗口标题
            // A form with no designer resources has no "$this.Text": its title then has no fallback.
            string deftext = null;
            // The form's designer title, if present, is the fallback when its title has no entry.
            try { deftext = resources.GetString("$this.Text"); } catch (System.Resources.MissingManifestResourceException) { }
            翻译替换相应语言标签(Language, Controls1, resources, deftext, ignoreTags: ignoreTags);
        }

        // Context-menu items are walked the same way as menu items.
        if (Controls1.ContextMenuStrip != null)
        {
            foreach (var item in Controls1.ContextMenuStrip.Items)
            {
                递归翻译(Language, resources, item, ignoreTags);
            }
        }


        // The cases compare the exact type name, so subclasses of these controls go to the default
        // branch and are handled as generic containers.
        switch (Controls1.GetType().Name)
        {

            case nameof(MenuStrip):
                var MenuStripItems = ((MenuStrip)Controls1).Items;
        foreach (var childctrl in MenuStripItems)
                {
                    递归翻译(Language, resources, childctrl, ignoreTags);//多语言 递归翻译
                }
                break;
            case nameof(StatusStrip):
                foreach (var childctrl in ((StatusStrip)Controls1).Items)
                {
                    递归翻译(Language, resources, childctrl, ignoreTags);//多语言 递归翻译
                }
                break;
            case nameof(ToolStrip):
                foreach (var childctrl in ((ToolStrip)Controls1).Items)
                {
                    递归翻译(Language, resources, childctrl, ignoreTags);//多语言 递归翻译
                }
                break;
            case nameof(BindingNavigator):
                foreach (var childctrl in ((BindingNavigator)Controls1).Items)
                {
                    递归翻译(Language, resources, childctrl, ignoreTags);//多语言 递归翻译
                }
                break;
            case nameof(DataGridView):
                // Column headers are translated only when TransDgv is true, and hidden columns are
                // included only with TransDgvHideCols.
                if (TransDgv)
                {
                    foreach (DataGridViewColumn childctrl in ((DataGridView)Controls1).Columns)
                    {
                        翻译替换相应语言标签DGV(Language, childctrl, TransDgvHideCols);
                    }
                }
                break;
            case nameof(TabControl):
                // The page title is translated first, and then the page is walked as a container
                // with the same options.
                foreach (TabPage childctrl in ((TabControl)Controls1).TabPages)
                {
                    翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                    TransTitleForeachPanelControls(childctrl, Language, resources, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, ignoreTags: ignoreTags, TransDataSource: TransDataSource);
                }
                break;
            case nameof(ComboBox):
                var comboBox = (ComboBox)Controls1;
                // Bound lists are left alone unless TransDataSource is set. Then a bound list of
                // strings becomes a plain List<string> of their translations; a list bound to
                // other items keeps its binding and its display and value members.
                if (comboBox.DataSource == null | TransDataSource)
                {
                    // The selection is saved because clearing the items or replacing DataSource
                    // resets it. It is restored by index afterwards.
                    var comboIndex = comboBox.SelectedIndex;
                    var source = comboBox.Items.Cast<object>().ToList();
                    List<string> items = new();
                    // Each item is translated through its ToString text, including any dash sort
                    // prefix. For example, "1-Red" becomes "1-" plus the translation of "Red".
                    source.ForEach(x => items.Add(翻译标签(x.ToString(), Language)));
                    if (comboBox.DataSource == null)
                    {
                        comboBox.Items.Clear();
                        // In an unbound list only string items are replaced by their translations.
                        // Other objects stay in their original positions.
                        comboBox.Items.AddRange(source.Select((x, i) => x is string ? (object)items[i] : x).ToArray());
                    }
                    else if (source.All(x => x is string))
                    {
                        comboBox.DataSource = items;
                    }
                    // Restoring by index assumes the count is unchanged, which holds because the
                    // same number of items is written back.
                    comboBox.SelectedIndex = comboIndex;
                }
                break;
            case nameof(ListBox):
                var listBox = (ListBox)Controls1;
                // The same rule as for ComboBox applies: bound lists are left alone unless
                // TransDataSource is set.
                if (listBox.DataSource == null | TransDataSource)
                {
                    var lstIndex = listBox.SelectedIndex;
                    var source = listBox.Items.Cast<object>().ToList();
                    List<string> items = new();
                    source.ForEach(x => items.Add(翻译标签(x.ToString(), Language)));
                    if (listBox.DataSource == null)
                    {
                        listBox.Items.Clear();
                        // Unlike the ComboBox case, every item of an unbound ListBox is replaced
                        // by the translated ToString text of that item, including non-string
                        // objects.
                        listBox.Items.AddRange(items.ToArray());
                    }
                    else if (source.All(x => x is string))
                    {
                        listBox.DataSource = items;
                    }
                    listBox.SelectedIndex = lstIndex;
                }
                break;
            case nameof(CheckedListBox):
                // Plain string items are skipped. Other items go to the label translator, which
                // reads their Tag, Name or Text.
                foreach (var childctrl in ((CheckedListBox)Controls1).Items)
                {
                    // String items have no Tag, Name or Text to read, so they are passed over.
                    if (childctrl is string) continue;
                    翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                }
                break;
            case nameof(SplitContainer):
                foreach (Control childctrl in ((SplitContainer)Controls1).Panel1.Controls)
                {
                    // As in the TabControl case, ignoreTags is passed to children of split and
                    // panel containers.
                    翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                    TransTitleForeachPanelControls(childctrl, Language, resources, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, ignoreTags: ignoreTags, TransDataSource: TransDataSource);
                }
                foreach (Control childctrl in ((SplitContainer)Controls1).Panel2.Controls)
                {
                    翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                    TransTitleForeachPanelControls(childctrl, Language, resources, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, ignoreTags: ignoreTags, TransDataSource: TransDataSource);
                }
                break;
            case nameof(Panel):
                foreach (Control childctrl in ((Panel)Controls1).Controls)
                {
                    // Text boxes inside a panel keep their typed content and are not translated.
                    // They are still walked as containers.
                    if (!(childctrl is TextBoxBase)) 翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                    TransTitleForeachPanelControls(childctrl, Language, resources, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, ignoreTags: ignoreTags, TransDataSource: TransDataSource);
                }
                break;
            case nameof(TableLayoutPanel):
                foreach (var childctrl in ((TableLayoutPanel)Controls1).Controls)
                {
                    // Each child first goes through 递归翻译, which translates its own text, and is
                    // then walked as a container.
                    递归翻译(Language, resources, childctrl, ignoreTags);
                    TransTitleForeachPanelControls((Control)childctrl, Language, resources, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, ignoreTags: ignoreTags, TransDataSource: TransDataSource);
                }
                break;
            default:
                foreach (Control childctrl in Controls1.Controls)
                {
                    // Simple captioned controls are translated directly and not walked further.
                    if (childctrl is Button || childctrl is Label || childctrl is CheckBox || childctrl is RadioButton)
                    {
                        翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                    }
                    else
                    {
                        var getMenuStripItems = childctrl is MenuStrip
                       || childctrl is ToolStrip
                       || childctrl is ListControl;
                        // These containers are walked only when they actually hold children.
                        // Strips and list controls are walked even when empty.
                        var getHasChildren = (childctrl is BindingNavigator
                       || childctrl is GroupBox
                       || childctrl is DataGridView
                       || childctrl is SplitContainer
                       || childctrl is TabControl
                       || childctrl is Panel
                       || childctrl is TableLayoutPanel
                       || childctrl is UserControl) && (childctrl.HasChildren || childctrl.Controls.Count > 0);
                        // Controls that match neither group, such as text boxes or date pickers,
                        // are neither translated nor walked.
                        if (getMenuStripItems | getHasChildren)
                        {
                            try
                            {
                                if (childctrl.Text != null && !string.IsNullOrEmpty(childctrl.Text))
                                {
                                    翻译替换相应语言标签(Language, childctrl, resources, ignoreTags: ignoreTags);
                                }
                            }
                            catch { }
                            TransTitleForeachPanelControls(childctrl, Language, resources, checktitle: checktitle, TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, ignoreTags: ignoreTags, TransDataSource: TransDataSource);

                        }
                    }
                }
                break;
        }


    }

    /// <summary>
    /// 外部调用 切换语言方法代码
    /// </summary>
    public static bool MenuChangeLanguage(this System.Windows.Forms.Form formA,
        string gstrAppCulture,
        bool checktitle = true,
        bool TransDgv = true,
        bool TransDgvHideCols = false,
        bool TransDataSource = false)
    {
        try
        {
            // "reload" refreshes the resources through Leng.Reload and then keeps the current UI
            // culture, so the form is translated again in the same language.
            if (gstrAppCulture == "reload")
            {
                DORVOLIO.i18n.Leng.Reload();
                gstrAppCulture = System.Threading.Thread.CurrentThread.CurrentUICulture.Name;
            }
            // A null value or a bare "zh" becomes "", which is the invariant culture. 翻译标签II then
            // resolves it to ValueCN through its default arm.
            if (gstrAppCulture is null or "zh")
            {
                //中文更换需重启
                gstrAppCulture = "";
            }
            // Only the current thread's UI culture is changed. This must happen before TransFrom,
            // which passes an empty language and so reads this culture.
            System.Threading.Thread.CurrentThread.CurrentUICulture = new System.Globalization.CultureInfo(gstrAppCulture);
            // The whole form tree is translated again with the given options, and the form title
            // is included when checktitle is true.
            formA.TransFrom(checktitle, TransDgv, TransDgvHideCols, TransDataSource);
            DORVOLIO.Ultis.ToastUlti.ShowToast("切换语言" + (gstrAppCulture == "" ? "中文" : System.Threading.Thread.CurrentThread.CurrentUICulture.DisplayName), default(Rookie.Component.AlertType), formA, default(Rookie.Component.AlertDuration));
            return true;
        }
        catch (Exception ex)
        {
            // Any failure, for example an unknown culture name rejected by CultureInfo, is shown
            // in a message box and reported as false.
            MessageBox.Show(formA, ex.Message);
            return false;
        }

    }

    /// <summary>
    /// 转翻窗体 
    /// </summary>
    public static void TransFrom(this System.Windows.Forms.Form formA,
        bool checktitle = true,
        bool TransDgv = true,
        bool TransDgvHideCols = false,
        bool TransDataSource = false)
    {
        System.Diagnostics.Debug.WriteLine(" -- TransFrom --");
        // The empty language and the default resources mean the walk uses the current UI culture
        // and the form type's designer resources.
        TransTitleForeachPanelControls(formA, "", TransDgv: TransDgv, TransDgvHideCols: TransDgvHideCols, checktitle: checktitle, TransDataSource: TransDataSource);
        System.Diagnostics.Debug.WriteLine(" -- TransFrom end --");
    }

    /// <summary>
    /// 转翻菜单
    /// ignoreTags:不被翻译的Tag
    /// </summary>
    public static void TransMenu(this System.Windows.Forms.Form formA, string[]? ignoreTags = null)
    {
        System.Diagnostics.Debug.WriteLine(" -- TransMenu --");
        // Only menu strips, tool strips, list controls and context menus are translated. Other
        // controls are left as they are.
        递归翻译菜单(formA, ignoreTags: ignoreTags);
        System.Diagnostics.Debug.WriteLine(" -- TransMenu end --");
    }

    #endregion

    #endregion

    #region 枚举类帮助方法

    /// <summary>
    /// An id, display name and attached object for list controls.
    /// </summary>
    public class WinSelectItem
    {
        public WinSelectItem(int id, string name, object item)
        {
            ID = id;
            Name = name;
            Item = item;
        }
        public int ID { get; set; }
        public string Name { get; set; }
        public Object Item { get; set; }

        /// <summary>
        /// List controls display the value returned by ToString, so they show Name.
        /// </summary>
        public override string ToString()
        {
            return Name;
        }
    }

    /// <summary>
    /// i18nExtensions
    /// 需要翻译是返回对应语言的描述
    /// </summary>
    public static Dictionary<int, string> GetEnumToDictI18n(this Type type)
    {
        Dictionary<int, string> dic = new();
        // Enum.GetValues returns each defined member, including members that share a value with
        // another.
        Array enums = Enum.GetValues(type);
        // The enum's underlying type must be int, because unboxing each value to int fails for
        // other underlying types. If two members share a value, the second dic.Add throws.
        foreach (int item in enums)
        {
            string key = Enum.GetName(type, item)!;
            var field = type.GetField(key)!;
            var objs = field?.GetCustomAttributes(typeof(DescriptionAttribute), true);
            if (objs != null && objs.Length > 0)
            {
                foreach (DescriptionAttribute? desc in objs)
                {
                    // The Description text is preferred over the member name, and either one is
                    // translated using the current UI culture.
                    dic.Add(item, (desc.Description ?? key).ToI18nText());
                }
            }
            else
            {
                dic.Add(item, key.ToI18nText());
            }
        }
        return dic;
    }

    /// <summary>
    /// 是不是枚举(泛型)
    /// </summary>
    public static bool IsEnum(this Type type)
    {
        var isEnum = false;
        // A null type gives false instead of throwing.
        if (type != null)
        {
            // A Nullable<T> is unwrapped, so int? gives false, and an enum made nullable gives
            // true.
            var destType = Nullable.GetUnderlyingType(type) ?? type;
            isEnum = destType.IsEnum;
        }
        return isEnum;
    }

    /// <summary>
    /// 获得枚举类型的SelectedItem列表
    /// </summary>
    /// <param name="type">枚举类型</param>
    /// <param name="additionalItem">额外添加的选项</param>
    /// <param name="skip">跳过选项个数</param>
    /// <param name="take">返回选项个数</param>
    /// <returns></returns>
    public static List<SelectedItem> ToSelectListI18n(this Type type, SelectedItem additionalItem = null, int skip = 0, int take = 0, string language = "")
    {
        List<SelectedItem> selectedItems = new();
        // The extra item always goes first, so it is counted by skip and take.
        if (additionalItem != null)
        {
            selectedItems.Add(additionalItem);
        }

        if (type.IsEnum())
        {
            var destType = Nullable.GetUnderlyingType(type) ?? type;
            Array array = Enum.GetValues(destType);
            // Values are unboxed to int, so the enum's underlying type must be int. The item value
            // is the number as a string, for example "2".
            foreach (int i in array)
            {
                string key = Enum.GetName(destType, i);

                var field = destType.GetField(key);
                var objs = field?.GetCustomAttributes(typeof(DescriptionAttribute), true);
                object value = Enum.ToObject(destType, i);
                if (objs != null && objs.Length > 0)
                {
                    foreach (DescriptionAttribute? desc in objs)
                    {
                        // The text is the translated Description, or the member name when there is
                        // none. The boxed enum value is passed as the third argument.
                        selectedItems.Add(new SelectedItem(i.ToString(), (desc.Description ?? key).ToI18nText(language), value));
                    }
                }
                else
                {
                    selectedItems.Add(new SelectedItem(i.ToString(), key.ToI18nText(language), value));
                }
            }
        }

        // Skip and take apply to the whole list, including the extra item. With an extra item and
        // three members, skip 1 and take 2 return the first two members. A value of 0 for either
        // leaves the list as it is.
        if (skip > 0)
        {
            selectedItems = selectedItems.Skip(skip).ToList();
        }
        if (take > 0)
        {
            selectedItems = selectedItems.Take(take).ToList();
        }

        return selectedItems.ToList();
    }

    #endregion

}
