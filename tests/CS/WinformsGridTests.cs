using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO.Winforms;
using Xunit;

public class WinformsGridTests
{
    public class Batch
    {
        public int ID { get; set; }
        [DisplayName("设置")]
        public string Code { get; set; }
        public decimal Quantity { get; set; }
    }

    [Fact]
    public void GenDgvShowsTheListWithTranslatedHeadersHiddenColumnsAndNumberFormat()
    {
        using (var form = new Form())
        {
            var grid = new DataGridView();
            form.Controls.Add(grid);
            form.Show();
            var list = new List<Batch> { new Batch { ID = 1, Code = "L-01", Quantity = 3.5M } };

            var ui = System.Threading.Thread.CurrentThread.CurrentUICulture;
            System.Threading.Thread.CurrentThread.CurrentUICulture = new System.Globalization.CultureInfo("es-ES");
            try
            {
                grid.GenDgv(HideColumn: new[] { "ID" }, NumberColumn: new[] { "Quantity" }, FormatNumber: 3, DataSource: list);
            }
            finally
            {
                System.Threading.Thread.CurrentThread.CurrentUICulture = ui;
            }

            DataGridViewColumn Column(string property) => grid.Columns.Cast<DataGridViewColumn>().Single(c => c.DataPropertyName == property);
            Assert.False(Column("ID").Visible);
            Assert.Equal("N3", Column("Quantity").DefaultCellStyle.Format);
            Assert.True(grid.ReadOnly);
            // The header comes from the property's display name, through the i18n dictionary.
            Assert.Equal("Configuración", Column("Code").HeaderText);
        }
    }
}
