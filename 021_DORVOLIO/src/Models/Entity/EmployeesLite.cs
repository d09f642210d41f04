using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>The employee as 007's staff forms edit it: Employees' columns.</summary>
    [Table(Name = "Employees", DisableSyncStructure = true)]
    public class EmployeesLite : Employees
    {
    }

    /// <summary>IsDefault marks the employee a new order's job title gets (the upgrade adds the column).</summary>
    public partial class Employees
    {
        [JsonProperty]
        public bool IsDefault { get; set; }
    }

    /// <summary>The job titles' default flag and their employees (linked by the title's text).</summary>
    public partial class EmployeeTitle
    {
        [JsonProperty]
        public bool IsDefault { get; set; }
        [Navigate(nameof(EmployeesLite.Title), TempPrimary = nameof(Title))]
        public List<EmployeesLite> Details { get; set; }
    }

    /// <summary>An employee named on an order for one job title (007 Form销售单职员列表).</summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class OrderAnalytics
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int OrderID { get; set; }
        [JsonProperty]
        public string Title { get; set; }
        [JsonProperty]
        public int? EmployeeID { get; set; }
        [JsonProperty]
        public string Name { get; set; }
        [Column(IsIgnore = true)]
        public List<EmployeesLite> Details { get; set; }
        [Column(IsIgnore = true)]
        public EmployeesLite Employee { get; set; }
    }
}
