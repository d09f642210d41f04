/*
 * Enum helpers that read metadata from enum members through reflection and turn enums into lookup
 * data. DescriptionAttr and GetGroupNames find the field named by the value's ToString and read
 * its DescriptionAttribute or ConfigAttribute. Each prefers an attribute matching the filter, then
 * the first attribute, then the member name. EnumToConfig combines both lookups into one
 * ConfigWebApp row per value. The To…Enum methods parse a value's text into a specific enum and
 * fall back to the default value.
 */
using DORVOLIO.EnumsRes;
using DORVOLIO.Models.Entity;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;

namespace DORVOLIO
{
    public class 高级功能
    {
        public string 功能 { get; set; }
        public DateTime? 过期日 { get; set; }
        public int 剩余天数 { get; set; }
    }
    public static class EnumsTools
    {
        /// <summary>
        /// 是否有特性 Help for triating enum class
        /// </summary>
        /// <typeparam name="T">tEnum</typeparam>
        /// <param name="source">el Enum</param>
        /// <param name="fillter">nombre clase</param>
        public static bool HasDescriptionAttr<T>(this T source, string fillter)
        {
            if (source == null) return false;
            // Reads attributes declared on the value's type, not on the enum member, so the same
            // answer comes back for every value of one enum.
            return source.GetType().GetCustomAttributesData().FirstOrDefault(x => x.AttributeType.Name == fillter) is not null;
        }
        /// <summary>
        /// 描述 Help for triating enum class
        /// </summary>
        /// <typeparam name="T">tEnum</typeparam>
        /// <param name="source">el Enum</param>
        /// <param name="fillter">nombre clase</param>
        public static string DescriptionAttr<T>(this T source, string fillter = null)
        {
            if (source == null) return null;
            var field = source.ToString();
            // A combined flags value or an undefined number has no field with that name, so the
            // lookup gives null.
            var fieldInfo = source.GetType().GetField(field);
            if (fieldInfo == null) return null;

            if (fieldInfo.GetCustomAttributes(typeof(DescriptionAttribute), false) is DescriptionAttribute[] attribs)
            {
                // The filter matches against the description text itself, so a hit returns exactly
                // the filter string.
                if (attribs != null && attribs.Length > 0 && fillter != null)
                    foreach (var attrib in attribs)
                    {
                        if (attrib.Description == fillter)
                            return attrib.Description;
                    }
                if (attribs != null && attribs.Length > 0)
                    return attribs[0].Description;
            }
            // Without a DescriptionAttribute the member name is the description, e.g. "Red" for
            // Color.Red.
            return field;
        }
        /// <summary>
        ///  配置信息分类
        /// </summary>
        /// <typeparam name="T">tEnum</typeparam>
        /// <param name="source">el Enum</param>
        /// <param name="fillter">nombre clase</param>
        public static string GetGroupName<T>(this T source, string defaultValue = null, string fillter = null) => source.GetGroupNames(defaultValue, fillter).Item1;
        /// <summary>
        /// 配置信息分类
        /// </summary>
        /// <typeparam name="T">tEnum</typeparam>
        /// <param name="source">el Enum</param>
        /// <param name="fillter">nombre clase</param>
        public static (string, string) GetGroupNames<T>(this T source, string defaultValue = null, string fillter = null)
        {
            if (source == null) return (null, null);
            var field = source.ToString();
            var fieldInfo = source.GetType().GetField(field);
            if (fieldInfo == null) return (null, null);

            if (fieldInfo.GetCustomAttributes(typeof(EnumsRes.ConfigAttribute), false) is EnumsRes.ConfigAttribute[] attribs)
            {
                if (attribs != null && attribs.Length > 0 && fillter != null)
                    foreach (var attrib in attribs)
                    {
                        if (attrib.GroupName == fillter)
                            return (attrib.GroupName, attrib.SubGroupName);
                    }
                if (attribs != null && attribs.Length > 0)
                    return (attribs[0].GroupName, attribs[0].SubGroupName);
            }
            // Without a ConfigAttribute the member name becomes the group and the subgroup is
            // null.
            return (field, null);
        }
        /// <summary>
        /// Dictionary with values and inters
        /// </summary>
        /// <typeparam name="TEnum"></typeparam>
        /// <returns></returns>
        public static Dictionary<string, int> EnumToDic<TEnum>()
        {
            Dictionary<string, int> d = [];
            Type t = typeof(TEnum);
            Array arr = Enum.GetNames(t);
            foreach (string v in arr)
            {
                // The unboxing cast only succeeds for enums whose underlying type is int; other
                // underlying types throw InvalidCastException.
                d.Add(v, (int)Enum.Parse(t, v));
            }
            return d;
        }
        /// <summary>
        /// Convert Enum to List<ConfigWebApp> for Configs
        /// </summary>
        /// <typeparam name="TEnum">Enum</typeparam>
        /// <returns></returns>
        public static List<ConfigWebApp> EnumToConfig<TEnum>()
        {
            List<ConfigWebApp> temp = [];
            Type t = typeof(TEnum);
            Array arr = Enum.GetValues(t);
            foreach (var v in arr)
            {
                // The string binds to defaultValue and the filter stays null, so the first
                // ConfigAttribute on the member supplies group and subgroup.
                var group = v.GetGroupNames("功能");
                temp.Add(new ConfigWebApp { keyname = v.ToString(), Descr = v.DescriptionAttr(), keyGroup = group.Item1, subGroup = group.Item2 });
            }
            return temp;
        }
        /// <summary>
        /// Convert string to Enum for BtnFunction
        /// </summary>
        /// <param name="description"></param>
        /// <returns></returns>
        public static BtnFunction ToBtnEnum(this object description)
        {
            // A failed parse leaves the default value (numeric 0), and a numeric string such as
            // "5" parses even when no member has that value; a null argument throws when ToString
            // is called.
            _ = Enum.TryParse(description.ToString(), out BtnFunction _farS);
            return _farS;
        }
        /// <summary>
        /// PrintType
        /// </summary>
        /// <param name="description"></param>
        /// <returns></returns>
        public static PrintType ToPrintTypeEnum(this object description)
        {
            _ = Enum.TryParse(description.ToString(), out PrintType _type);
            return _type;
        }
        /// <summary>
        /// PrintingQueue
        /// </summary>
        /// <param name="description"></param>
        /// <returns></returns>
        public static PrintingQueue ToPrintingQueueTypeEnum(this object description)
        {
            _ = Enum.TryParse(description.ToString(), out PrintingQueue _queue);
            return _queue;
        }
    }
}
