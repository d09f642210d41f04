/*
 * Describes one translation entry: a resource key in Name plus one text per language, eleven
 * languages in all. The DisplayName and ExcelColumnWidth attributes give MiniExcel each column's
 * header and width. The PropertyChanged attribute has Fody weave change notification into every
 * property.
 */
using MiniExcelLibs.Attributes;
using PropertyChanged;
using System.ComponentModel;

namespace DORVOLIO.i18n
{
    [AddINotifyPropertyChangedInterface]
    public class Di18n
    {
        /// <summary>
        /// Name is the key that Leng's lookups compare against. Rows read from the sheet without it
        /// are dropped, so the lookups can call Equals on it directly.
        /// </summary>
        [DisplayName("资源名")]
        [ExcelColumnWidth(20)]
        public string Name { get; set; }
        [DisplayName("中文")]
        [ExcelColumnWidth(30)]
        public string ValueCN { get; set; }
        [ExcelColumnWidth(33)]
        [DisplayName("西文")]
        public string ValueES { get; set; }
        [DisplayName("英文")]
        [ExcelColumnWidth(33)]
        public string ValueEN { get; set; }
        [DisplayName("法文")]
        [ExcelColumnWidth(33)]
        public string ValueFR { get; set; }
        [DisplayName("加泰罗尼亚语")]
        [ExcelColumnWidth(33)]
        public string ValueCA { get; set; }
        [DisplayName("繁体中文")]
        [ExcelColumnWidth(30)]
        public string ValueZhCHT { get; set;}
        [DisplayName("葡萄牙语")]
        [ExcelColumnWidth(30)]
        public string ValuePT { get; set; }
        [DisplayName("意大利语")]
        [ExcelColumnWidth(30)]
        public string ValueIT { get; set; }
        [DisplayName("德语")]
        [ExcelColumnWidth(30)]
        public string ValueDE { get; set; }
        [DisplayName("波兰语")]
        [ExcelColumnWidth(30)]
        public string ValuePL { get; set; }
        [DisplayName("罗马尼亚语")]
        [ExcelColumnWidth(30)]
        public string ValueRO { get; set; }
    }
}
