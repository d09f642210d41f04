/*
 * Customer group row that pairs a group name with a price-2 switch and three printer settings, and
 * links to the customers in the group. Every property setter works the same way: it returns early
 * when the new value equals the stored one, and otherwise stores it and calls OnPropertyChanged
 * with the matching cd member. Bound views therefore refresh only on real changes.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
    [JsonObject(MemberSerialization.OptIn)]
    public class CusGroupName : DataTableBase
    {
        /// <summary>
        /// Hidden in generated tables and read-only on add and edit, because the database assigns
        /// it as an identity value.
        /// </summary>
        [AutoGenerateColumn(Order = -1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [DisplayName("ID")]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int CusGroupID
        {
            get => cusGroupID;
            set
            {
                if (cusGroupID == value) return;
                cusGroupID = value;
                OnPropertyChanged(cd.CusGroupID);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int cusGroupID;

        [DisplayName("分组名称")]
        [JsonProperty]
        [Column(StringLength = 128)]
        public string CusGroupname
        {
            get => cusGroupname;
            set
            {
                // The ordinal comparison is case-sensitive, so changing "vip" to "VIP" counts as a
                // change and raises the event.
                if (string.Equals(cusGroupname, value, global::System.StringComparison.Ordinal)) return;
                cusGroupname = value;
                OnPropertyChanged(cd.CusGroupname);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string cusGroupname;

        [DisplayName("使用价格2")]
        [JsonProperty]
        public bool? UsePrice2
        {
            // The getter reads null as false. The setter compares against the raw field, so
            // assigning null to a never-set group returns early and the field stays null.
            // Assigning null over true stores false and raises the event.
            get => usePrice2 ?? false; set
            {
                if (Equals(usePrice2, value)) return;
                usePrice2 = value ?? false;
                OnPropertyChanged(cd.UsePrice2);
            }
        }
        private bool? usePrice2;

        [DisplayName("结账单打印机")]
        [JsonProperty]
        [Column(StringLength = 300)]
        public string PrinterInvoice
        {
            get => printerInvoice;
            set
            {
                if (string.Equals(printerInvoice, value, global::System.StringComparison.Ordinal)) return;
                printerInvoice = value;
                OnPropertyChanged(cd.PrinterInvoice);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string printerInvoice;

        [DisplayName("出菜口打印机")]
        [JsonProperty]
        [Column(StringLength = 300)]
        public string Printer
        {
            get => printer;
            set
            {
                if (string.Equals(printer, value, global::System.StringComparison.Ordinal)) return;
                printer = value;
                OnPropertyChanged(cd.Printer);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string printer;

        [DisplayName("吧单打印机")]
        [JsonProperty]
        [Column(StringLength = 300)]
        public string PrinterBar
        {
            get => printerBar;
            set
            {
                if (string.Equals(printerBar, value, global::System.StringComparison.Ordinal)) return;
                printerBar = value;
                OnPropertyChanged(cd.PrinterBar);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string printerBar;

        /// <summary>
        /// Excluded from generated columns. FreeSql fills this one-to-many list by matching each
        /// ResCustomersLite's CusGroupID to this group's CusGroupID.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Navigate(nameof(CusGroupID))]
        public virtual List<ResCustomersLite> Customers
        {
            get => customers;
            set
            {
                // List does not override Equals, so this is a reference check. Assigning the same
                // list instance is ignored, while a new list with identical items raises the
                // event.
                if (Equals(customers, value)) return;
                customers = value;
                OnPropertyChanged(cd.Customers);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private List<ResCustomersLite> customers;
    }
}
