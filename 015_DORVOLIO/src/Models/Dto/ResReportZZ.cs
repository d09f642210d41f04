/*
 * Holds rows for a summary report and a reduced supplier list, all built on DataTableBase with
 * change notification. ResReportZZ pairs a group name with a list of ResReportZ rows, and each row
 * carries an item name, an employee and an amount. SuppliersNameOnly reads only the id, company
 * name and hide flag from the Suppliers table, without syncing table structure.
 */
using System.Collections.Generic;

namespace DORVOLIO.Models.Dto
{
    public class ResReportZZ : DataTableBase
    {
        private string name;
        private List<ResReportZ> resReportZ1;

        /// <summary>
        /// Both values go through the property setters, so construction raises notifications for
        /// Name and resReportZ. Neither argument is checked for null.
        /// </summary>
        public ResReportZZ(string name, List<ResReportZ> resReportZ)
        {
            Name = name;
            this.resReportZ = resReportZ;
        }

        public string Name { get => name; set
            {
                if (name == value) return;
                name = value;
                OnPropertyChanged(nameof(Name));
            } }
        /// <summary>
        /// List&lt;T&gt; does not override Equals, so this compares references. Assigning a new
        /// list with the same items still notifies. Adding or removing items in the existing list
        /// raises nothing.
        /// </summary>
        public List<ResReportZ> resReportZ { get => resReportZ1; set
            {
                if (Equals(resReportZ1, value)) return;
                resReportZ1 = value;
                OnPropertyChanged(nameof(resReportZ));
            } }
    }

    public class ResReportZ : DataTableBase
    {
        private string name;
        private string Employee1;
        private decimal Value1;

        [System.ComponentModel.DisplayName("项目")]
        public string Name { get => name; set
            {
                if (name == value) return;
                name = value;
                OnPropertyChanged(nameof(Name));
            } 
        }

        [System.ComponentModel.DisplayName("员工")]
        [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false)]
        public string Employee { get => Employee1; set
            {
                if (Employee1 == value) return;
                Employee1 = value;
                OnPropertyChanged(nameof(Employee));
            }
        }


        /// <summary>
        /// Stored as decimal(19,4) but displayed with two decimals.
        /// </summary>
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [System.ComponentModel.DisplayName("金额")]
        [BootstrapBlazor.Components.AutoGenerateColumn(Align = BootstrapBlazor.Components.Alignment.Right, FormatString = "N2")]
        public decimal Value { get => Value1; set
            {
                if (Value1 == value) return;
                Value1 = value;
                OnPropertyChanged(nameof(Value));
            }
        }
    }

    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
    [FreeSql.DataAnnotations.Table(Name = "Suppliers", DisableSyncStructure = true)]
    public class SuppliersNameOnly : DataTableBase
    {
        private int SupplierID1;
        private string CompanyName1;
        private bool? hide1;

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(IsIdentity = true)]
        [System.ComponentModel.DisplayName("序号")]
        public int SupplierID { get => SupplierID1; set
            {
                if (SupplierID1 == value) return;
                SupplierID1 = value;
                OnPropertyChanged(nameof(SupplierID));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [System.ComponentModel.DisplayName("名称")]
        public string CompanyName { get => CompanyName1; set
            {
                if (CompanyName1 == value) return;
                CompanyName1 = value;
                OnPropertyChanged(nameof(CompanyName));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [System.ComponentModel.DisplayName("隐藏")]
        public bool? hide { get => hide1; set
            {
                if (hide1 == value) return;
                hide1 = value;
                OnPropertyChanged(nameof(hide));
            }
        }
    }

}
