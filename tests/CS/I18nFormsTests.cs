using System.Collections.Generic;
using System.Globalization;
using System.Threading;
using System.Windows.Forms;
using DORVOLIO;
using Xunit;

public class I18nFormsTests
{
    [Fact]
    public void AFormsLabelsAndGridHeadersAreTranslatedButNotWhatIsTaggedOut()
    {
        using (var form = new Form())
        {
            var panel = new Panel();
            var label = new Label { Name = "label1", Text = "设置" };
            var other = new Label { Name = "label2", Text = "设置", Tag = "noTrans" };
            var grid = new DataGridView();
            grid.Columns.Add("c1", "1.设置");
            panel.Controls.Add(label);
            form.Controls.Add(panel);
            form.Controls.Add(other);
            form.Controls.Add(grid);
            form.Show();

            i18nExtensions.TransTitleForeachPanelControls(form, "es", checktitle: false, ignoreTags: new[] { "noTrans" });
            Assert.Equal("Configuración", label.Text);
            Assert.Equal("设置", other.Text);

            var ui = Thread.CurrentThread.CurrentUICulture;
            Thread.CurrentThread.CurrentUICulture = new CultureInfo("es-ES");
            try
            {
                i18nExtensions.翻译DGV(grid);
            }
            finally
            {
                Thread.CurrentThread.CurrentUICulture = ui;
            }
            // A numbered header or label keeps its number in front of the translation.
            Assert.Equal("1.Configuración", grid.Columns[0].HeaderText);
            Assert.Equal("2-Configuración", "2-设置".翻译标签("es"));
        }
    }

    [Fact]
    public void TranslatingABoundComboBoxWithItsDataSourceKeepsTheBoundItemsAndTheirValues()
    {
        using (var form = new Form())
        {
            var source = new List<KeyValuePair<string, int>> { new KeyValuePair<string, int>("设置", 7) };
            var combo = new ComboBox { DisplayMember = "Key", ValueMember = "Value", DataSource = source };
            form.Controls.Add(combo);
            form.Show();

            i18nExtensions.TransTitleForeachPanelControls(form, "es", checktitle: false, TransDataSource: true);
            Assert.Same(source, combo.DataSource);
            Assert.Equal(7, combo.SelectedValue);
        }
    }
}
