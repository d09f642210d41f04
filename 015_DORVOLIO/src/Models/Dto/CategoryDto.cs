/*
 * Defines a grouping key that gathers order-menu items by category and print group, plus ordering
 * callbacks for the resulting groups and string comparers for names. GroupName turns each item
 * into a CategoryGroup key. The GroupOrder callbacks then sort the groups by casting each key back
 * to CategoryGroup. The pinyin comparers order Chinese names by the initials of their readings.
 */
using BootstrapBlazor.Components;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using Newtonsoft.Json;
using Microsoft.International.Converters.PinYinConverter;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 打印分组
    /// </summary>
    public record CategoryGroup : IComparable<CategoryGroup>
    {
        [JsonProperty]
        public int CategoryID { get; set; }
        [DisplayName("打印分组")]
        public int PrintGroup { get; set; }
        [DisplayName("类别")]
        [JsonProperty]
        public string? CategoryName { get; set; }
        [DisplayName("序号")]
        [JsonProperty]

        [AutoGenerateColumn(Width = 80)]
        public string? Sort { get; set; }


        /// <summary>
        /// 按类别
        /// </summary>
        public static Func<ResOrdersMenu, object> GroupName = a => new CategoryGroup
        {
            CategoryID = a.CategoryID.GetValueOrDefault(),
            PrintGroup = a.PrintGroup.GetValueOrDefault(),
            CategoryName = a.CategoryName
        };

        public override string? ToString() => CategoryName;
        /// <summary>
        /// Compares the concatenated text, not the numbers: PrintGroup 10 with name "A" gives
        /// "10A", which sorts before "2B" because '1' precedes '2'.
        /// </summary>
        public int CompareTo(CategoryGroup other) => String.Compare(this.PrintGroup.ToString() + this.CategoryName, other.PrintGroup.ToString() + other.CategoryName, StringComparison.OrdinalIgnoreCase);
        public int CompareName(CategoryGroup other) => String.Compare(this.PrintGroup.ToString() + this.CategoryName, other.PrintGroup.ToString() + other.CategoryName, StringComparison.OrdinalIgnoreCase);

        /// <summary>
        /// Every callback here casts the key to CategoryGroup, so groups keyed by any other type
        /// throw InvalidCastException.
        /// </summary>
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderCallback(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderBy(i => (CategoryGroup) i.Key);
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderCallbackDes(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderByDescending(i => (CategoryGroup) i.Key);
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderByName(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderBy(i => ((CategoryGroup) i.Key).CategoryName, new OrdinalPinyinSortComparer());
        /// <summary>
        /// Keys built by GroupName carry a null Sort, so this ordering only distinguishes groups
        /// whose Sort was set elsewhere.
        /// </summary>
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderBySort(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderBy(i => ((CategoryGroup) i.Key).Sort, new OrdinalPinyinSortComparer());
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderByIDCallback(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderBy(i => ((CategoryGroup) i.Key).CategoryID);
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderByPrintGroupAndIDCallback(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderBy(i => ((CategoryGroup) i.Key).PrintGroup).ThenBy(i => ((CategoryGroup) i.Key).CategoryID);
        /// <summary>
        /// Sort is compared as a string with the default comparer, so "10" precedes "9" within one
        /// print group.
        /// </summary>
        public static IOrderedEnumerable<IGrouping<object, ResOrdersMenu>> GroupOrderByPrintGroupAndSortCallback(IEnumerable<IGrouping<object, ResOrdersMenu>> group) => group.OrderBy(i => ((CategoryGroup) i.Key).PrintGroup).ThenBy(i => ((CategoryGroup) i.Key).Sort);
        /// <summary>
        /// Orders items inside a single group by their own PrintGroup, leaving the group order to
        /// the callbacks above.
        /// </summary>
        public static IOrderedEnumerable<ResOrdersMenu> GroupItemOrderCallback(IGrouping<object, ResOrdersMenu> group) => group.OrderBy(e => e.PrintGroup);
    }

    /// <summary>
    /// 常规序排序
    /// </summary>
    public class OrdinalSortComparer : IComparer<string>
    {
        /// <summary>
        /// Case-insensitive ordinal comparison: "abc" and "ABC" compare equal.
        /// </summary>
        public int Compare(string stringA, string stringB) => String.Compare(stringA, stringB, StringComparison.OrdinalIgnoreCase);
    }

    /// <summary>
    ///拼音排序
    /// </summary>
    public class OrdinalPinyinSortComparer : IComparer<string>
    {
        /// <summary>
        /// 获取拼音
        /// </summary>
        /// <param name="chineseName"></param>
        /// <returns></returns>
        private string GetPinyin(string chineseName)
        {
            string PinyinName = string.Empty;
            // Each Chinese character becomes the first letter of its first listed reading, and any
            // other character is kept as is. A name of two Chinese characters plus a digit
            // therefore yields two letters plus that digit.
            foreach (char c in chineseName)
            {
                if (ChineseChar.IsValidChar(c))
                {
                    ChineseChar chineseChar = new ChineseChar(c);
                    PinyinName += chineseChar.Pinyins[0][0].ToString();
                }
                else
                {
                    PinyinName += c.ToString();
                }
            }
            return PinyinName;
        }

        public int Compare(string? x, string? y)
        {
            // This plain comparison is used only when neither string starts with a Chinese
            // character. Null and empty strings count as non-Chinese here.
            var compareResult = string.Compare(x, y, StringComparison.OrdinalIgnoreCase);

            // Only the first character decides whether a string is treated as Chinese.
            bool xIsChinese = !string.IsNullOrEmpty(x) && ChineseChar.IsValidChar(Convert.ToChar(x.Substring(0, 1)));
            bool yIsChinese = !string.IsNullOrEmpty(y) && ChineseChar.IsValidChar(Convert.ToChar(y.Substring(0, 1)));

            if (xIsChinese && yIsChinese)
            {
                return string.Compare(GetPinyin(x!), GetPinyin(y!), StringComparison.OrdinalIgnoreCase);
            }
            // Names starting with a Chinese character always sort after names that do not.
            if (xIsChinese)
            {
                return 1;
            }
            if (yIsChinese)
            {
                return -1;
            }
            return compareResult;
        }
    }

    /// <summary>
    ///混合拼音排序
    /// </summary>
    public class OrdinalPinyinHybirdSortComparer : IComparer<string>
    {
        /// <summary>
        /// 获取拼音
        /// </summary>
        /// <param name="chineseName"></param>
        /// <returns></returns>
        private string GetPinyin(string chineseName)
        {
            string PinyinName = string.Empty;
            foreach (char c in chineseName)
            {
                if (ChineseChar.IsValidChar(c))
                {
                    ChineseChar chineseChar = new ChineseChar(c);
                    PinyinName += chineseChar.Pinyins[0][0].ToString();
                }
                else
                {
                    PinyinName += c.ToString();
                }
            }
            return PinyinName;
        }

        public int Compare(string? x, string? y)
        {
            // Only the initial of the first character is compared, so names sharing that initial
            // compare equal and keep whatever relative order the sort gives them. If either value
            // is null, the result is 0.
            if (x != null && y != null)
            {
                // Math.Min guards empty strings, where Substring(0, 0) yields an empty string
                // instead of throwing.
                var a = GetPinyin(x.Substring(0, Math.Min(1, x.Length)));
                var b = GetPinyin(y.Substring(0, Math.Min(1, y.Length)));
                return string.Compare(a, b, StringComparison.OrdinalIgnoreCase);
            }
            return 0;
        }
    }
}
