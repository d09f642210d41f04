/*
 * Pairs a table name with its row count; disabled structure sync keeps FreeSql from creating a
 * table for it.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using System.ComponentModel;

namespace DORVOLIO.Models.Entity
{
    [Table(DisableSyncStructure = true)]

    public class TableInfo
    {
        [DisplayName("表名")]
        public string Name { get; set; }
        [DisplayName("记录行数")]
        public long Rows { get; set; }
    }
}
