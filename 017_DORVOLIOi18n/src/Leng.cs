/*
 * Merges translation entries from a built-in string, an optional i18n/i18n.xlsx sheet and an
 * optional i18n.ini file in the application base directory, and looks up a text against an entry's
 * key or its language columns. I18n keeps each layer in static caches and rebuilds a layer only
 * when a reload is requested or the file's last-write time moves forward. The ini rows are
 * appended to the list the sheet step produced, so a fresh sheet load also forces the ini rows to
 * be merged again. GetOne, and GetMore when no list is passed, call I18n on each lookup, so file
 * changes show up without a restart.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using MiniExcelLibs;
using System.Diagnostics;
using DORVOLIO.i18n;

#pragma warning disable CS0618

public static class i18nStringExtensions
{
    static readonly Regex cjkCharRegex = new Regex(@"\p{IsCJKUnifiedIdeographs}");
    public static bool IsChinese(this string str)
    {
        // A null string gives false; otherwise one ideograph anywhere is enough, so "abc中" is
        // true.
        return str != null && str.Any(z => z.IsChinese());
    }
    public static bool IsChinese(this char c)
    {
        return cjkCharRegex.IsMatch(c.ToString());
    }

    public static string UpperFirstChar(this string input)
    {
        // An empty input comes back as null rather than as an empty string.
        if (string.IsNullOrEmpty(input)) return null;
        char[] a = input.ToCharArray();
        a[0] = char.ToUpper(a[0]);
        return new string(a);
    }
}

namespace DORVOLIO.i18n
{
    public class Leng
    {
        /// <summary>
        /// This is public and writable, but it is parsed only when the built-in cache is empty,
        /// which is on the first load or after Reload. Its two fields expand to Name and ValueCN
        /// both "设置", with ValueES "Configuración".
        /// </summary>
        public static string I18nNew = @"设置|Configuración";
        /// <summary>
        /// Returns the first matching entry in merged order, built-in rows first. With flag set
        /// only the key may match; without it the Chinese, Spanish or English text may match too.
        /// Line breaks in the query become the literal text "/r/n" for the key comparison only.
        /// </summary>
        public static Di18n GetOne(string HeaderText, bool flag = false)
        {
            if (string.IsNullOrEmpty(HeaderText)) return null;
            HeaderText = HeaderText.ToLower();
            List<Di18n> infos = I18n();
            return flag ? infos
                 .Where(x => x.Name.Equals(HeaderText.Replace(Environment.NewLine, "/r/n"), StringComparison.OrdinalIgnoreCase))
                 .FirstOrDefault()

                : infos
                .Where(x =>
                x.Name.Equals(HeaderText.Replace(Environment.NewLine, "/r/n"), StringComparison.OrdinalIgnoreCase) ||
                (x.ValueCN ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase) ||
                (x.ValueES ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase) ||
                (x.ValueEN ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase))
                .FirstOrDefault()
                ;
        }
        /// <summary>
        /// Returns every matching entry, or null for an empty query; a passed list is searched
        /// instead of a fresh load. The key always matches exactly. startsWith swaps the exact text
        /// matches for prefix ones, which need more than three characters except for Chinese, which
        /// needs two. So "设置" can prefix ValueCN, but "conf" is the shortest Spanish prefix.
        /// </summary>
        public static List<Di18n> GetMore(string HeaderText, bool flag = false, BindingList<Di18n> items = null, bool startsWith = false)
        {
            if (string.IsNullOrEmpty(HeaderText)) return null;
            HeaderText = HeaderText.ToLower();

            items = items ?? new BindingList<Di18n>(I18n());
            return flag ? items.Where(x => x.Name.Equals(HeaderText.Replace(Environment.NewLine, "/r/n"), StringComparison.OrdinalIgnoreCase)).ToList()
                : items.Where(x =>
                 x.Name.Equals(HeaderText.Replace(Environment.NewLine, "/r/n"), StringComparison.OrdinalIgnoreCase) ||
                (!startsWith && (x.ValueCN ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (!startsWith && (x.ValueES ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (!startsWith && (x.ValueEN ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (!startsWith && (x.ValueCA ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (!startsWith && (x.ValueFR ?? "").Equals(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (startsWith && HeaderText.Length > 3 && x.Name.StartsWith(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (startsWith && HeaderText.Length > 1 && (x.ValueCN ?? "").StartsWith(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (startsWith && HeaderText.Length > 3 && (x.ValueES ?? "").StartsWith(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (startsWith && HeaderText.Length > 3 && (x.ValueCA ?? "").StartsWith(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (startsWith && HeaderText.Length > 3 && (x.ValueFR ?? "").StartsWith(HeaderText, StringComparison.OrdinalIgnoreCase)) ||
                (startsWith && HeaderText.Length > 3 && (x.ValueEN ?? "").StartsWith(HeaderText, StringComparison.OrdinalIgnoreCase))
                ).ToList();
        }

        /// <summary>
        /// 重新加载
        /// </summary>
        public static void Reload() => I18n(true);

        /// <summary>
        /// Last-write time and merged list for the ini step. The list includes every row merged
        /// before it.
        /// </summary>
        static DateTime? Stamp { get; set; }
        static List<Di18n> I18nCache { get; set; }
        /// <summary>
        /// Parsed built-in rows, kept apart so each call starts its list from a copy of them.
        /// </summary>
        static List<Di18n> I18nCacheTemp { get; set; }
        /// <summary>
        /// Last-write time and merged list for the sheet step, holding the built-in rows plus the
        /// sheet rows.
        /// </summary>
        static DateTime? StampXlsx { get; set; }
        static List<Di18n> I18nXlsxCache { get; set; }
        public static List<Di18n> I18n(bool reload = false)
        {
            if (reload)
            {
                Stamp = null;
                I18nCache = null;
                I18nCacheTemp = null;
                StampXlsx = null;
                I18nXlsxCache = null;
            }
            var ls = new List<Di18n>();
            bool xlsxLoaded = false;

            if (I18nCacheTemp == null)
            {
                ls.AddRange(FormatI18n(I18nNew.Replace("\r\n", "\n").Split('\n')));
                I18nCacheTemp = ls.ToList();
                Debug.WriteLine("i18n 初始化临时文件");
            }
            else
            {
                ls.AddRange(I18nCacheTemp);
            }
            string fileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "i18n", "i18n.xlsx");
            if (File.Exists(fileName))
            {
                DateTime fileStamp = File.GetLastWriteTime(fileName);
                // A newer sheet is reread and appended to the built-in rows. Storing a copy keeps
                // the later ini rows out of this cache.
                if (I18nXlsxCache == null || StampXlsx == null || fileStamp > StampXlsx)
                {
                    var info = MiniExcel.Query<Di18n>(fileName);
                    ls.AddRange(info.Where(a => a.Name != null));
                    StampXlsx = fileStamp;
                    I18nXlsxCache = ls.ToList();
                    // The ini cache holds rows merged onto the old sheet list, so it must be
                    // rebuilt whenever the sheet was.
                    xlsxLoaded = true;
                    Debug.WriteLine("i18n 初始化i18n.xlsx文件");
                }
                else
                {
                    ls = I18nXlsxCache.ToList();
                }
            }

            fileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "i18n.ini");
            if (File.Exists(fileName))
            {
                DateTime fileStamp = File.GetLastWriteTime(fileName);
                if (I18nCache == null || Stamp == null || fileStamp > Stamp || xlsxLoaded)
                {
                    var text = File.ReadAllLines(fileName, Encoding.UTF8);
                    ls.AddRange(FormatI18n(text));
                    Stamp = fileStamp;
                    // The list is stored without a copy, so this call and later cache hits hand
                    // out the same instance. Changes a caller makes to it persist until the next
                    // rebuild.
                    I18nCache = ls;
                    Debug.WriteLine("i18n 初始化i18n.ini文件");
                }
                else
                {
                    ls = I18nCache;
                }
            }
            return ls;
        }
        static IEnumerable<Di18n> FormatI18n(string[] list)
        {
            // Lines starting with "//" and lines without a '|' are skipped.
            List<string> list1 = list.Where(a => !a.StartsWith("//") && a.IndexOf("|") > -1).ToList();
            foreach (string l in list1)
            {
                var temp = l.Split('|');
                if (temp[0] == null) continue;
                // Fields run key|CN|ES|EN|FR|CA|ZhCHT|PT|IT|DE|PL|RO. A two-field line "key|text"
                // becomes key, key, text, so the key doubles as the Chinese text and the second
                // field is Spanish. Missing later fields stay null.
                if (temp.Length == 2)
                {
                    temp = new string[] { temp[0], temp[0], temp[1] };
                }
                // Entries are yielded lazily, so parsing happens when AddRange enumerates them.
                yield return new Di18n
                {
                    Name = temp[0],
                    ValueCN = temp.Length > 1 ? temp[1] : temp[0],
                    ValueES = temp.Length > 2 ? temp[2] : null,
                    ValueEN = temp.Length > 3 ? temp[3] : null,
                    ValueFR = temp.Length > 4 ? temp[4] : null,
                    ValueCA = temp.Length > 5 ? temp[5] : null,
                    ValueZhCHT = temp.Length > 6 ? temp[6] : null,
                    ValuePT = temp.Length > 7 ? temp[7] : null,
                    ValueIT = temp.Length > 8 ? temp[8] : null,
                    ValueDE = temp.Length > 9 ? temp[9] : null,
                    ValuePL = temp.Length > 10 ? temp[10] : null,
                    ValueRO = temp.Length > 11 ? temp[11] : null,
                };
            }
        }
    }

}
