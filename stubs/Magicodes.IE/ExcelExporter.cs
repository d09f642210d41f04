// Stand-in for Magicodes.IE's ExcelExporter (not served): Export writes the rows to a real .xlsx workbook through
// MiniExcel (one sheet, a header row from the property or column names, DisplayName where a property has one).
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Threading.Tasks;
using Magicodes.ExporterAndImporter.Core.Models;
using MiniExcelLibs;

namespace Magicodes.ExporterAndImporter.Core.Models
{
    /// <summary>The file an export wrote.</summary>
    public class ExportFileInfo
    {
        public ExportFileInfo(string fileName, string fileType)
        {
            FileName = fileName;
            FileType = fileType;
        }

        public string FileName { get; set; }
        public string FileType { get; set; }
    }
}

namespace Magicodes.ExporterAndImporter.Excel
{
    public class ExcelExporter
    {
        private const string XlsxType = "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet";

        /// <summary>Writes the items as the rows of a new workbook at fileName (an existing file is replaced).</summary>
        public Task<ExportFileInfo> Export<T>(string fileName, ICollection<T> dataItems) where T : class =>
            Task.Run(() => Save(fileName, dataItems));

        /// <summary>Writes the table's rows as a new workbook at fileName (an existing file is replaced).</summary>
        public Task<ExportFileInfo> Export(string fileName, DataTable dataItems) =>
            Task.Run(() => Save(fileName, dataItems));

        private static ExportFileInfo Save(string fileName, object rows)
        {
            var folder = Path.GetDirectoryName(Path.GetFullPath(fileName));
            if (!string.IsNullOrEmpty(folder)) Directory.CreateDirectory(folder);
            MiniExcel.SaveAs(fileName, rows, overwriteFile: true);
            return new ExportFileInfo(fileName, XlsxType);
        }
    }
}
