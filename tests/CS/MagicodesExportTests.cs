using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using Magicodes.ExporterAndImporter.Excel;
using MiniExcelLibs;
using Xunit;

// The purchase screen exports an order through ExcelExporter (FormPurchase 导出Excel): the file must be a workbook
// that reads back with a header row and one row per line, the old file of the same name replaced.
public class MagicodesExportTests
{
    public class PurchaseLine
    {
        [DisplayName("条码")] public string BarCode { get; set; }
        public string ProductName { get; set; }
        public decimal Quantity { get; set; }
    }

    [Fact]
    public async Task PurchaseExportWritesAWorkbookThatReadsBack()
    {
        var path = Path.Combine(Path.GetTempPath(), "Purchase_" + Path.GetRandomFileName() + ".xlsx");
        File.WriteAllText(path, "old");
        try
        {
            var lines = new List<PurchaseLine>
            {
                new PurchaseLine { BarCode = "8412345678905", ProductName = "Café", Quantity = 12 },
                new PurchaseLine { BarCode = "T-0002", ProductName = "商品", Quantity = 2.5m },
            };
            var result = await new ExcelExporter().Export(path, lines);

            Assert.Equal(path, result.FileName);
            var rows = MiniExcel.Query(path, useHeaderRow: true).Cast<IDictionary<string, object>>().ToList();
            Assert.Equal(2, rows.Count);
            Assert.Equal("8412345678905", rows[0]["条码"].ToString());
            Assert.Equal("商品", rows[1]["ProductName"]);
            Assert.Equal(2.5, System.Convert.ToDouble(rows[1]["Quantity"]));
        }
        finally
        {
            File.Delete(path);
        }
    }
}
