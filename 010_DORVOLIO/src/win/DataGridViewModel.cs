using MiniExcelLibs.Attributes;
using System;
using System.Drawing;
using System.Windows.Forms;
using static DORVOLIO.Enums;

namespace DORVOLIO.win
{
    public  class DgvColumnBinding
    {
        /// <summary>
        /// In a MiniExcel export, only Name has a column setting: it is named "Name", placed at
        /// index 1 and given width 30.
        /// </summary>
        [ExcelColumn(Width = 30.0, Ignore = false, Index = 1, Name = "Name", Format = "xx")]
        [System.ComponentModel.DisplayName("列名")]
        public string Name { get; set; }
        
        public string HeaderText { get; set; }
        public int Width { get; set; }
        /// <summary>
        /// Columns are visible unless set otherwise.
        /// </summary>
        public bool Visible { get; set; } = true;
        public bool ReadOnly { get; set; }

        public DataGridViewCellStyle DefaultCellStyle { get; set; }

        public string DataPropertyName { get; set; }
        public Type ValueType { get; set; }
        public int DisplayIndex { get; set; }
        public float FillWeight { get; set; }
    }
    /// <summary>
    /// Column styling options. Null colours and font, 比例 0 and 对齐.无 are the defaults.
    /// </summary>
    public class DgvColumns
    {
        public string 列名{ get; set; }
        public Color? 字体颜色 { get; set; } = null;
        public Color? 颜色 { get; set; } = null;
        public int 比例 { get; set; } = 0;
        public Font 字体 { get; set; } = null;
        public 对齐 对齐 { get; set; } = 对齐.无;
        public bool 只读 { get; set; } = false;

        public DgvColumns()
        {

        }
        /// <summary>
        /// Only 列名 is required. The parameters are in a different order from the properties, so
        /// pass the later options by name.
        /// </summary>
        public DgvColumns(string 列名,  int 比例 = 0, Color? 颜色 = null, Font 字体 = null, 对齐 对齐 = 对齐.无, Color? 字体颜色 = null, bool 只读 = false)
        {
            this.列名 = 列名;
            this.比例 = 比例;
            this.颜色 = 颜色;
            this.字体 = 字体;
            this.对齐 = 对齐;
            this.字体颜色 = 字体颜色;
            this.只读 = 只读;
        }

        /// <summary>The same column as the newer forms name its options: the text colour and read-only.</summary>
        public DgvColumns(string 列名, int 比例, Color? foreColor = null, bool ReadOnly = false) : this(列名, 比例, 字体颜色: foreColor, 只读: ReadOnly)
        {
        }



    }


}
