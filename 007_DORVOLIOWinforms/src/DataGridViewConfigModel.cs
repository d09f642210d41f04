/*
 * Holds plain settings objects for DataGridView columns. DgvColumnBinding mirrors per-column grid
 * properties, and DgvColumns carries a column name plus optional values for 比例, 颜色, 字体, 对齐, 字体颜色
 * and 只读. Neither type applies these values itself.
 */
using static DORVOLIO.Enums;
using MiniExcelLibs.Attributes;
using System.ComponentModel;
using Microsoft.Extensions.Logging;
using FontAwesome.Sharp;

namespace DORVOLIO.Winforms
{
    public class DgvColumnBinding
    {
        /// <summary>
        /// MiniExcel reads and writes Name under an Excel column headed "Name" at index 1 with
        /// width 30, and DisplayName gives the label shown for it in property grids.
        /// </summary>
        [DisplayName("列名")]
        [ExcelColumn(Index = 1, Name = "Name", Width = 30, Ignore = false, Format = "xx")]
        public string Name { get; set; }
        public string HeaderText { get; set; }
        public int Width { get; set; }
        public bool ReadOnly { get; set; }
        public DataGridViewCellStyle DefaultCellStyle { get; set; }
        public string DataPropertyName { get; set; }
        public Type ValueType { get; set; }
        /// <summary>
        /// Visible defaults to true, so a binding hides its column only when it is set to false.
        /// </summary>
        public bool Visible { get; set; } = true;
        public int DisplayIndex { get; set; }
        public float FillWeight { get; set; }
    }
    public class DgvColumns
    {
        public DgvColumns() { }

        /// <summary>
        /// Each optional parameter's default matches its property initialiser, so passing only 列名
        /// yields the same object as the parameterless constructor followed by setting 列名.
        /// </summary>
        public DgvColumns(string 列名, int 比例 = 0, Color? 颜色 = null, Font 字体 = null, 对齐 对齐 = 对齐.中间, Color? 字体颜色 = null, bool 只读 = false)
        {
            this.列名 = 列名;
            this.比例 = 比例;
            this.颜色 = 颜色;
            this.字体 = 字体;
            this.对齐 = 对齐;
            this.字体颜色 = 字体颜色;
            this.只读 = 只读;
        }

        public string 列名 { get; set; }
        public int 比例 { get; set; } = 0;
        public Color? 字体颜色 { get; set; } = null;
        public Color? 颜色 { get; set; } = null;
        public Font 字体 { get; set; } = null;
        public 对齐 对齐 { get; set; } = 对齐.中间;
        public bool 只读 { get; set; } = false;
    }
}
