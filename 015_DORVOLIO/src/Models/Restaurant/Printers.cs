/*
 * Describes a printer entry mapped by FreeSql: an identity PrinterID plus a Name code and the
 * Printer name, each with a setter that calls OnPropertyChanged only when the value changes.
 * Opt-in JSON serialization means that, of the members declared here, only PrinterID, the one with
 * [JsonProperty], is written by Json.NET.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Printers表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class Printers : DataTableBase
    {

        /// <summary>
        /// 打印机编号
        /// </summary>
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, IsVisibleWhenAdd = false)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int PrinterID
        {
            // The database assigns this identity value, so it is hidden when adding and read-only
            // when editing.
            get { return printerid; }
            set
            {
                if (printerid == value) return;
                printerid = value;
                OnPropertyChanged(_.PrinterID);
            }
        }
        private int printerid;

        /// <summary>
        /// 代号
        /// </summary>
        [DisplayName("代号")]
        public string Name
        {
            get => name;
            set
            {
                // Ordinal comparison, so a case-only edit such as "p1" to "P1" counts as a change.
                if (string.Equals(name, value, StringComparison.Ordinal)) return;
                name = value;
                OnPropertyChanged(_.Name);
            }
        }
        private string name;

        /// <summary>
        /// 打印机名称
        /// </summary>
        [DisplayName("打印机")]
        public string Printer
        {
            get => printer;
            set
            {
                if (string.Equals(printer, value, StringComparison.Ordinal)) return;
                printer = value;
                OnPropertyChanged(_.Printer);
            }
        }
        private string printer;

    }
}
