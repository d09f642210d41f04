using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO;
using Xunit;

public class DataGridViewExtensionsTests
{
    public class Line
    {
        public string Code { get; set; }
        public decimal Price { get; set; }
    }

    [Fact]
    public void AGridIsExportedSortedAndReadAtItsCurrentCell()
    {
        using (var form = new Form())
        {
            var lines = new BindingList<Line> { new Line { Code = "B", Price = 2.5M }, new Line { Code = "A", Price = 9M }, new Line { Code = "C", Price = 1M } };
            var grid = new DataGridView { AllowUserToAddRows = false, DataSource = lines };
            form.Controls.Add(grid);
            form.Show();
            grid.Columns["Price"].HeaderText = "Precio";
            grid.Columns["Code"].Visible = false;

            // The export keeps the visible columns under their header text, as the Excel export of the program needs.
            var table = grid.ToDataTable(true, true);
            Assert.Equal(new[] { "Precio" }, table.Columns.Cast<System.Data.DataColumn>().Select(c => c.ColumnName));
            Assert.Equal(3, table.Rows.Count);

            // A header click sorts the bound list by the column's property.
            lines.Sort("Price", true);
            Assert.Equal(new[] { "C", "B", "A" }, lines.Select(l => l.Code));
            lines.Sort("Code", false);
            Assert.Equal(new[] { "C", "B", "A" }, lines.Select(l => l.Code));

            grid.CurrentCell = grid.Rows[2].Cells["Price"];
            Assert.Equal(9M, grid.当前单元格("Price"));
            Assert.True(grid.Rows[0].Cells["Price"].IsNotNullNotEmpty());
        }
    }
}
