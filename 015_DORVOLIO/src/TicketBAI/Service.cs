/*
 * Fetches VAT reports from a remote HTTP endpoint as semicolon-separated CSV and maps fixed row
 * and column cells into report objects. Get_InformesDeIvaDay sends one request for a date range
 * and builds a detailed report with one line per CSV tax row. Get_InformesDeIvaOne does the same
 * through a caller-supplied HttpClient but keeps only the summary figures, and
 * Get_InformesDeIvaRes calls it once per day, then appends a totals row. When the CSV has fewer
 * than 19 rows, both parsers prefix an error message to the body and return an unfilled report
 * (Day) or null (One).
 */
using MiniExcelLibs.Csv;
using MiniExcelLibs;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using System.Text;
using System.Net.Http;
using System.ComponentModel;
using Newtonsoft.Json;
using MiniExcelLibs.Attributes;
using System.Globalization;

namespace DORVOLIO.TicketBAI;

public class Service
{
    /// <summary>
    /// Sends the range as dd-MM-yyyy strings and returns the raw body with the parsed report; a
    /// non-success HTTP status throws from EnsureSuccessStatusCode instead of returning.
    /// </summary>
    public static async Task<(string, TicketBai_InformesDeIva)> Get_InformesDeIvaDay(DateTime datestart, DateTime dateend, FacturasAlta.Titular titular)
    {
        TicketBai_InformesDeIva? report = new TicketBai_InformesDeIva();
        using var client = new HttpClient();
        using var request = new HttpRequestMessage(HttpMethod.Post, "https://api.tbai.eu:5244/informes/iva");

        string json = JsonConvert.SerializeObject(new TicketBai_InformesDeIvaRequst()
        {
            titular = titular,
            facturas = new TicketBai_InformesDeIvaRequst.Facturas()
            {
                fecha_inicio = datestart.ToString("dd-MM-yyyy"),
                fecha_fin = dateend.ToString("dd-MM-yyyy"),
            },
        });
        StringContent? content = new StringContent(json, null, "application/json");
        request.Content = content;
        using var response = await client.SendAsync(request);
        response.EnsureSuccessStatusCode();
        string? responseBody = await response.Content.ReadAsStringAsync();

        // MiniExcel reads from a stream, so the response text is re-encoded to UTF-8 bytes in
        // memory.
        byte[] bytes = Encoding.UTF8.GetBytes(responseBody);
        var stream = new MemoryStream(bytes);

        CsvConfiguration config = new CsvConfiguration() { Seperator = ';', Culture = new CultureInfo("es-ES")   };
        // With useHeaderRow false each row is dynamic, with cells keyed by column letter (A, B,
        // C…), and list indices are zero-based, so rows[8] is the ninth CSV line.
        var rows = MiniExcel.Query(stream, useHeaderRow: false, startCell: "A1", excelType: ExcelType.CSV, configuration: config).ToList();


        int count = rows.Count;
        // The fixed indices up to 8 and the trailing 10 rows skipped by the loop below need at
        // least 19 rows; anything shorter is treated as an invalid report.
        if (count < 19)
        {
            return ("Informe de IVA no válido \r\n\r\n" + responseBody, report);
        }

        // Spanish formatting uses ',' as the decimal mark; with '.' as the group separator,
        // "1.234,56" parses to 1234.56.
        CultureInfo culture = CultureInfo.CreateSpecificCulture("es-ES");
        culture.NumberFormat.NumberGroupSeparator = ".";

        report = new TicketBai_InformesDeIva
        {
            Nombre = rows[1].B,
            N_facturas = (int)decimal.Parse(rows[5].B, culture),
            Base = decimal.Parse(rows[8].A, culture),
            IVA = decimal.Parse(rows[8].C, culture),
            RE = decimal.Parse(rows[8].E, culture),
            Total = decimal.Parse(rows[8].F, culture),
        };

        // Detail lines run from row 8 up to the tenth-from-last row, e.g. 20 rows give rows 8 and
        // 9 and 19 rows give only row 8; the summary figures above are also read from row 8.
        for (int i = 8; i < count - 10; i++)
        {
            report.Detalles.Add(new TicketBai_InformesDeIva.Detalle()
            {
                Base = decimal.Parse(rows[i].A, culture),
                TipoIVA = decimal.Parse(rows[i].B, culture),
                IVA = decimal.Parse(rows[i].C, culture),
                TipoRE = decimal.Parse(rows[i].D, culture),
                RE = decimal.Parse(rows[i].E, culture),
                Total = decimal.Parse(rows[i].F, culture),
            });
        }

        // A closing line repeats the report totals; its TipoIVA and TipoRE stay null.
        report.Detalles.Add(new TicketBai_InformesDeIva.Detalle()
        {
            Base = report.Base,
            IVA = report.IVA,
            RE = report.RE,
            Total = report.Total,
        });

        return (responseBody, report);
    }

    public static async Task<List<TicketBai_InformesDeIvaBase>> Get_InformesDeIvaRes(DateTime datestart, DateTime dateend, FacturasAlta.Titular titular)
    {
        // Whole days only, and the loop runs res times from datestart, so 1st to 4th queries the
        // 1st, 2nd and 3rd; a dateend on or before datestart sends no requests and yields only a
        // zero Total row.
        int res = (dateend - datestart).Days;
        List<TicketBai_InformesDeIvaBase> list = new();
        // One client is shared by every per-day request.
        using var client = new HttpClient();
        for (int i = 0; i < res; i++)
        {
            var res1 = await Get_InformesDeIvaOne(client, datestart.AddDays(i), datestart.AddDays(i), titular);
            // Days with too few rows come back null and are skipped, but an HTTP error status
            // throws and aborts the whole loop.
            if (res1.Item2 != null) list.Add(res1.Item2);
        }
        // Sum over decimal? ignores null values; the Total row is added after the daily rows so it
        // is not counted in its own sums.
        list.Add(new TicketBai_InformesDeIvaBase()
        {
            Date = "Total",
            N_facturas = list.Sum(a => a.N_facturas),
            Base = list.Sum(a => a.Base),
            IVA = list.Sum(a => a.IVA),
            Total = list.Sum(a => a.Total),
        });
        return list;
    }
    
    /// <summary>
    /// Uses the caller's client for the request and tags the report with datestart as dd-MM-yyyy;
    /// RE and detail lines are not read here.
    /// </summary>
    public static async Task<(string, TicketBai_InformesDeIvaBase)> Get_InformesDeIvaOne(HttpClient client, DateTime datestart, DateTime dateend, FacturasAlta.Titular titular)
    {
        TicketBai_InformesDeIvaBase? report = null;
        var request = new HttpRequestMessage(HttpMethod.Post, "https://api.tbai.eu:5244/informes/iva");

        string json = JsonConvert.SerializeObject(new TicketBai_InformesDeIvaRequst()
        {
            titular = titular,
            facturas = new TicketBai_InformesDeIvaRequst.Facturas()
            {
                fecha_inicio = datestart.ToString("dd-MM-yyyy"),
                fecha_fin = dateend.ToString("dd-MM-yyyy"),
            },
        });
        StringContent? content = new StringContent(json, null, "application/json");
        request.Content = content;
        var response = await client.SendAsync(request);
        response.EnsureSuccessStatusCode();
        string? responseBody = await response.Content.ReadAsStringAsync();

        byte[] bytes = Encoding.UTF8.GetBytes(responseBody);
        var stream = new MemoryStream(bytes);

        CsvConfiguration config = new CsvConfiguration() { Seperator = ';', Culture = new CultureInfo("es-ES") };
        var rows = MiniExcel.Query(stream, useHeaderRow: false, startCell: "A1", excelType: ExcelType.CSV, configuration: config).ToList();


        int count = rows.Count;
        if (count < 19)
        {
            return ("Informe de IVA no válido \r\n\r\n" + responseBody, report);
        }

        CultureInfo culture = CultureInfo.CreateSpecificCulture("es-ES");
        culture.NumberFormat.NumberGroupSeparator = ".";

        report = new TicketBai_InformesDeIvaBase
        {
            Date = datestart.ToString("dd-MM-yyyy"),
            N_facturas = (int)decimal.Parse(rows[5].B, culture),
            Base = decimal.Parse(rows[8].A, culture),
            IVA = decimal.Parse(rows[8].C, culture),
            Total = decimal.Parse(rows[8].F, culture),
        };

        return (responseBody, report);
    }

    /// <summary>
    /// Serialized by Newtonsoft.Json with property names as written, which gives the JSON keys the
    /// request body carries.
    /// </summary>
    public class TicketBai_InformesDeIvaRequst
    {
        public FacturasAlta.Titular titular { get; set; }
        public Facturas facturas { get; set; }

        public class Facturas
        {
            public string fecha_inicio { get; set; }
            public string fecha_fin { get; set; }
        }
    }

    /// <summary>
    /// Adds a name, the RE amount, notes and detail lines to the summary fields of the base class.
    /// </summary>
    public class TicketBai_InformesDeIva : TicketBai_InformesDeIvaBase
    {
        [ExcelColumnWidth(30)]
        public string? Nombre { get; set; }

        [DisplayName("Cuota de RE")]
        [ExcelColumnWidth(20)]
        public decimal? RE { get; set; }

        [ExcelColumnWidth(40)]
        public string? NOTAS { get; set; }

        /// <summary>
        /// Initialized so Get_InformesDeIvaDay can add lines without a null check.
        /// </summary>
        public List<Detalle> Detalles { get; set; } = new();

        public class Detalle
        {
            [DisplayName("Base Imponible")]
            [ExcelColumnWidth(20)]
            public decimal? Base { get; set; }
            [DisplayName("Tipo de IVA")]
            [ExcelColumnWidth(20)]
            public decimal? TipoIVA { get; set; }
            [DisplayName("Cuota de IVA")]
            [ExcelColumnWidth(20)]
            public decimal? IVA { get; set; }
            [DisplayName("Tipo de RE")]
            [ExcelColumnWidth(20)]
            public decimal? TipoRE { get; set; }
            [DisplayName("Cuota de RE")]
            [ExcelColumnWidth(20)]
            public decimal? RE { get; set; }
            [ExcelColumnWidth(20)]
            public decimal? Total { get; set; }
        }
    }
    /// <summary>
    /// DisplayName and ExcelColumnWidth set the MiniExcel column headers and widths when these
    /// objects are exported.
    /// </summary>
    public class TicketBai_InformesDeIvaBase
    {
        [DisplayName("Fecha")]
        [ExcelColumnWidth(20)]
        public string? Date { get; set; }
        [DisplayName("Nº de facturas")]
        [ExcelColumnWidth(20)]
        public int N_facturas { get; set; }
        [DisplayName("Base Imponible")]
        [ExcelColumnWidth(20)]
        public decimal? Base { get; set; }
        [DisplayName("Cuota de IVA")]
        [ExcelColumnWidth(20)]
        public decimal? IVA { get; set; }
        [ExcelColumnWidth(20)]
        public decimal? Total { get; set; }
    }
}
