using System;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO
{
    /// <summary>
    /// A list grid set up from a list of column names (027's FormCategoriesEdit): the grid makes its columns from its
    /// data and hides the named ones, sorts through the caller on a header click, adds a
    /// row through the caller on the Insert key and hands its data errors to the caller.
    /// </summary>
    public static class DataGridViewAutoColumns
    {
        public static Task<DataGridView> 自动生成列(this DataGridView dgv, string columns, Action<string, string, DataGridView> customSort,
            Func<bool> addRow, Func<string, bool> onError)
        {
            var names = (columns ?? "").Split(',').Select(n => n.Trim()).Where(n => n.Length > 0).ToList();
            dgv.AutoGenerateColumns = true;
            dgv.DataBindingComplete += (s, e) =>
            {
                foreach (DataGridViewColumn c in dgv.Columns)
                {
                    c.Visible = names.IndexOf(string.IsNullOrEmpty(c.DataPropertyName) ? c.Name : c.DataPropertyName) < 0;
                    c.SortMode = DataGridViewColumnSortMode.Programmatic;
                }
            };
            if (customSort != null) dgv.DGV点击排序Handler(customSort);
            if (addRow != null)
                dgv.KeyDown += (s, e) =>
                {
                    if (e.KeyCode != Keys.Insert || !addRow()) return;
                    var source = dgv.DataSource;
                    dgv.DataSource = null;
                    dgv.DataSource = source;
                };
            dgv.DataError += (s, e) =>
            {
                e.ThrowException = false;
                onError?.Invoke(e.Exception?.Message);
            };
            return Task.FromResult(dgv);
        }
    }
}
