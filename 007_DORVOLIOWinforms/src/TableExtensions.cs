/*
 * Returns the column name of a DataTable's first primary-key column, or an empty string when the
 * table is null or has no key.
 */
using System.Data;

namespace DORVOLIO.Winforms
{
    public static class TableExtensions
    {
        public static string GetPrimaryKey(this DataTable table)
        {
            if (null == table
               || table.PrimaryKey == null
               || table.PrimaryKey.Length == 0)
            {
                return string.Empty;
            }

            return table.PrimaryKey[0].ColumnName;
        }
    }
}
