using System;
using System.Collections;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Linq;
using MiniExcel = MiniExcelLibs.MiniExcel;

namespace DORVOLIO
{
    /// <summary>
    /// The import files of the program's order and product imports (Excel .xlsx, .csv), read through MiniExcel, and the
    /// tables the import screens keep between their steps.
    /// </summary>
    public static class ClassFiles
    {
        /// <summary>The orders read by the last import (its first table is shown).</summary>
        public static DataSet Session_tbOrderBatch;

        /// <summary>The scratch cards of the U8 import.</summary>
        public static DataTable Session_tbScratchCard;

        /// <summary>The table an import screen exports.</summary>
        public static DataTable Session_tbExp;

        /// <summary>The last reading error ("" when the last read went well).</summary>
        public static string Session_lastErrMsg = "";

        /// <summary>
        /// The sheets of the workbook (a .csv file has one, named after the file); empty when the file cannot be read.
        /// With hdr the names are the same: the flag is the callers' form of the first-row-as-header switch.
        /// </summary>
        public static ArrayList ExcelSheetName(string fileName, bool hdr)
        {
            Session_lastErrMsg = "";
            try
            {
                if (IsCsv(fileName)) return new ArrayList { Path.GetFileNameWithoutExtension(fileName) };
                return new ArrayList(MiniExcel.GetSheetNames(fileName).ToList());
            }
            catch (Exception ex)
            {
                Session_lastErrMsg = ex.Message;
                return new ArrayList();
            }
        }

        /// <summary>
        /// A table per named sheet. With hdr the first row names the columns; without it the columns are A, B, C … and
        /// the first row is data.
        /// </summary>
        public static DataSet ExcelDataSource(string fileName, IEnumerable sheets, bool hdr)
        {
            var ds = new DataSet();
            foreach (var sheet in sheets.Cast<object>().Select(s => s?.ToString()))
            {
                var table = IsCsv(fileName)
                    ? MiniExcel.QueryAsDataTable(fileName, hdr, excelType: MiniExcelLibs.ExcelType.CSV)
                    : MiniExcel.QueryAsDataTable(fileName, hdr, sheet);
                table.TableName = sheet;
                ds.Tables.Add(table);
            }
            return ds;
        }

        /// <summary>The .csv file as a data set of one table (hdr: the first line names the columns); the error goes to Session_lastErrMsg.</summary>
        public static DataSet ReadFile(string fileName, bool hdr)
        {
            Session_lastErrMsg = "";
            try
            {
                return ExcelDataSource(fileName, new[] { Path.GetFileNameWithoutExtension(fileName) }, hdr);
            }
            catch (Exception ex)
            {
                Session_lastErrMsg = ex.Message;
                return new DataSet();
            }
        }

        /// <summary>Starts a program of the program's folder with the arguments.</summary>
        public static void 带参数启动程序(string program, string arguments)
        {
            Process.Start(new ProcessStartInfo(program, arguments) { UseShellExecute = false });
        }

        private static bool IsCsv(string fileName) => string.Equals(Path.GetExtension(fileName), ".csv", StringComparison.OrdinalIgnoreCase);
    }
}
