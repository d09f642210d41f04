// Stand-in for LocalReport, ReportDataSource and ReportParameter of Microsoft.Reporting.WinForms (not to be had).
// No RDLC layout is read or drawn: the report is its parameters and the rows of its data sources, and Render writes
// them as plain text, one line each, in a simple PDF ("PDF") or in PNG pages ("Image").
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Imaging;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public class ReportDataSource
    {
        public ReportDataSource() { }

        public ReportDataSource(string name, object dataSourceValue)
        {
            Name = name;
            Value = dataSourceValue;
        }

        public string Name { get; set; }
        public object Value { get; set; }
    }

    public class ReportParameter
    {
        public ReportParameter(string name, string value)
        {
            Name = name;
            Values = new List<string> { value };
        }

        public string Name { get; set; }
        public List<string> Values { get; }
    }

    public class ReportDataSourceCollection : Collection<ReportDataSource> { }

    public class Warning
    {
        public string Message { get; set; }
    }

    public delegate Stream CreateStreamCallback(string name, string extension, Encoding encoding, string mimeType, bool willSeek);

    public class LocalReport
    {
        private readonly List<ReportParameter> parameters = new List<ReportParameter>();

        public string ReportPath { get; set; }
        public string ReportEmbeddedResource { get; set; }
        public bool EnableExternalImages { get; set; }
        public ReportDataSourceCollection DataSources { get; } = new ReportDataSourceCollection();

        /// <summary>Parameters set so far, in the order first set; a later value of a name replaces the earlier.</summary>
        internal IReadOnlyList<ReportParameter> Parameters => parameters;

        internal string Title => Path.GetFileNameWithoutExtension((ReportPath ?? ReportEmbeddedResource ?? "Report").Replace('\\', '/'));

        public void SetParameters(IEnumerable<ReportParameter> values)
        {
            foreach (var p in values)
            {
                if (p == null) continue;
                parameters.RemoveAll(x => x.Name == p.Name);
                parameters.Add(p);
            }
        }

        /// <summary>The rows of a data source's value: a DataTable or DataView, a BindingSource, or any list.</summary>
        internal static DataTable ToTable(object value)
        {
            if (value is BindingSource bs) value = bs.List;
            if (value is DataTable dt) return dt;
            if (value is DataView dv) return dv.ToTable();
            var table = new DataTable();
            if (!(value is IEnumerable items)) return table;
            PropertyDescriptorCollection props = null;
            foreach (var item in items)
            {
                if (item is DataRowView rv)
                {
                    if (table.Columns.Count == 0) table = rv.Row.Table.Clone();
                    table.ImportRow(rv.Row);
                    continue;
                }
                if (props == null)
                {
                    props = TypeDescriptor.GetProperties(item);
                    foreach (PropertyDescriptor pd in props) table.Columns.Add(pd.Name, typeof(object));
                }
                table.Rows.Add(props.Cast<PropertyDescriptor>().Select(pd => pd.GetValue(item) ?? DBNull.Value).ToArray());
            }
            return table;
        }

        /// <summary>The report as text lines: its title, its parameters, then each data source's columns and rows.</summary>
        internal List<string> ToLines()
        {
            var lines = new List<string> { Title };
            foreach (var p in parameters) lines.Add(p.Name + ": " + string.Join(", ", p.Values));
            foreach (var ds in DataSources)
            {
                var table = ToTable(ds.Value);
                lines.Add("");
                lines.Add("[" + ds.Name + "]");
                lines.Add(string.Join(" | ", table.Columns.Cast<DataColumn>().Select(c => c.ColumnName)));
                foreach (DataRow row in table.Rows)
                    lines.Add(string.Join(" | ", row.ItemArray.Select(v => Convert.ToString(v, CultureInfo.CurrentCulture))));
            }
            return lines;
        }

        private const int LinesPerPage = 60;

        public byte[] Render(string format, string deviceInfo, out string mimeType, out string encoding,
            out string fileNameExtension, out string[] streams, out Warning[] warnings)
        {
            encoding = null;
            streams = new string[0];
            warnings = new Warning[0];
            if (string.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase))
            {
                mimeType = "application/pdf";
                fileNameExtension = "pdf";
                return TextPdf(ToLines());
            }
            if (string.Equals(format, "Image", StringComparison.OrdinalIgnoreCase))
            {
                mimeType = "image/png";
                fileNameExtension = "png";
                var ms = new MemoryStream();
                WritePage(ToLines().Take(LinesPerPage).ToList(), ms);
                return ms.ToArray();
            }
            throw new NotSupportedException("The report stand-in renders PDF and Image only, not " + format + ".");
        }

        public void Render(string format, string deviceInfo, CreateStreamCallback createStream, out Warning[] warnings)
        {
            warnings = new Warning[0];
            if (!string.Equals(format, "Image", StringComparison.OrdinalIgnoreCase))
            {
                var bytes = Render(format, deviceInfo, out var mime, out _, out var ext, out _, out warnings);
                createStream(Title, ext, null, mime, false).Write(bytes, 0, bytes.Length);
                return;
            }
            var lines = ToLines();
            for (int page = 0; page * LinesPerPage < lines.Count; page++)
                WritePage(lines.Skip(page * LinesPerPage).Take(LinesPerPage).ToList(),
                    createStream(Title + "_" + page, "png", null, "image/png", true));
        }

        private static void WritePage(List<string> lines, Stream target)
        {
            using (var bmp = new Bitmap(827, 1169))
            using (var g = Graphics.FromImage(bmp))
            using (var font = new Font(FontFamily.GenericMonospace, 9f))
            {
                g.Clear(Color.White);
                for (int i = 0; i < lines.Count; i++) g.DrawString(lines[i], font, Brushes.Black, 30, 30 + i * 18);
                bmp.Save(target, ImageFormat.Png);
            }
        }

        /// <summary>A PDF of plain text lines in Courier, A4 pages; characters outside Latin-1 show as '?'.</summary>
        private static byte[] TextPdf(List<string> lines)
        {
            var pages = new List<List<string>>();
            for (int i = 0; i == 0 || i < lines.Count; i += LinesPerPage) pages.Add(lines.Skip(i).Take(LinesPerPage).ToList());
            var objects = new List<string>
            {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" + string.Join(" ", pages.Select((p, i) => (4 + 2 * i) + " 0 R")) + "] /Count " + pages.Count + " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>",
            };
            foreach (var page in pages)
            {
                var text = new StringBuilder("BT /F1 9 Tf 12 TL 40 800 Td\n");
                foreach (var line in page)
                    text.Append('(').Append(line.Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)")).Append(") Tj T*\n");
                text.Append("ET");
                int n = objects.Count + 1;
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " + (n + 1) + " 0 R >>");
                objects.Add("<< /Length " + Latin1.GetByteCount(text.ToString()) + " >>\nstream\n" + text + "\nendstream");
            }
            var pdf = new StringBuilder("%PDF-1.4\n");
            var offsets = new List<int>();
            foreach (var o in objects)
            {
                offsets.Add(Latin1.GetByteCount(pdf.ToString()));
                pdf.Append(offsets.Count).Append(" 0 obj\n").Append(o).Append("\nendobj\n");
            }
            int xref = Latin1.GetByteCount(pdf.ToString());
            pdf.Append("xref\n0 ").Append(objects.Count + 1).Append("\n0000000000 65535 f \n");
            foreach (var off in offsets) pdf.Append(off.ToString("D10")).Append(" 00000 n \n");
            pdf.Append("trailer\n<< /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R >>\nstartxref\n").Append(xref).Append("\n%%EOF\n");
            return Latin1.GetBytes(pdf.ToString());
        }

        private static readonly Encoding Latin1 = Encoding.GetEncoding(1252, EncoderFallback.ReplacementFallback, DecoderFallback.ReplacementFallback);
    }
}
