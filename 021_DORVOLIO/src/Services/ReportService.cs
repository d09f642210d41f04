using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Reflection;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using FreeSql.DataAnnotations;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The program's reports and repairs over the store of this session (SessionState.fsql).
    /// </summary>
    public partial class ReportService
    {
        private readonly SessionState state;
        private readonly Connector connector;

        public ReportService(SessionState state, Connector connector = null)
        {
            this.state = state;
            this.connector = connector;
        }

        /// <summary>The branch store chosen (多点数据选定, pooled by the warm-up under its name), else this session's.</summary>
        private IFreeSql fsql => string.IsNullOrEmpty(多点数据选定) || connector == null ? state.fsql : connector.ib连接数据(多点数据选定);

        /// <summary>A grid's rows sorted by the property its clicked column shows (nulls first when ascending).</summary>
        public static List<T> CustomSort<T>(string columnName, bool asc, List<T> list, object options = null)
        {
            if (list == null) return null;
            var p = typeof(T).GetProperty(columnName, BindingFlags.Public | BindingFlags.Instance | BindingFlags.IgnoreCase);
            if (p == null) return list;
            return (asc ? list.OrderBy(a => p.GetValue(a)) : list.OrderByDescending(a => p.GetValue(a))).ToList();
        }

        /// <summary>How many orders the customer has (a customer with orders is not deleted when the setting says so).</summary>
        public long 客户关联单据(int customerId) => fsql.Select<OrdersLite>().Where(a => a.CustomerID == customerId).Count();

        /// <summary>The discount of the product with this barcode; 0 when there is none.</summary>
        public int ProductDiscount(string barCode) =>
            fsql.Select<ProductsLite>().Where(a => a.BarCode == barCode).First()?.Discount ?? 0;

        /// <summary>
        /// Customers whose last purchase date is not their last order's date; 修复 writes the order's date to them.
        /// </summary>
        public List<CustomersLite> 修复客户最后消费日期(bool 修复)
        {
            var last = fsql.Select<OrdersLite>().Where(a => a.CustomerID != null && a.OrderDate != null).ToList(a => new OrdersLite { CustomerID = a.CustomerID, OrderDate = a.OrderDate })
                .GroupBy(a => a.CustomerID.Value).ToDictionary(g => g.Key, g => g.Max(a => a.OrderDate));
            var wrong = fsql.Select<CustomersLite>().ToList().Where(c => last.TryGetValue(c.CustomerID, out var d) && c.LastPurchaseDate != d).ToList();
            foreach (var c in wrong)
            {
                c.LastPurchaseDate = last[c.CustomerID];
                if (修复)
                    fsql.Update<CustomersLite>().Set(a => a.LastPurchaseDate == c.LastPurchaseDate).Where(a => a.CustomerID == c.CustomerID).ExecuteAffrows();
            }
            return wrong;
        }

        /// <summary>
        /// Orders edited more than once in the dates (all dates when 全部日期): each edit's log line with the order's
        /// customer, the amount at the edit, the order's amount now and the difference (red where they differ).
        /// </summary>
        public List<Sys_log> 单据多次编辑分析(DateTime from, DateTime to, string 操作, bool 全部日期)
        {
            var q = fsql.Select<Sys_log>().Where(a => a.Employye.Contains(操作));
            if (!全部日期) q = q.Where(a => a.OrderDate >= from && a.OrderDate <= to);
            var lines = q.OrderBy(a => a.OrderID).ToList().GroupBy(a => a.OrderID).Where(g => g.Count() > 1).SelectMany(g => g.OrderBy(a => a.OrderDate)).ToList();
            var ids = lines.Select(a => a.OrderID).Distinct().ToList();
            var orders = fsql.Select<OrdersLite>().Where(a => ids.Contains(a.OrderID)).ToList().ToDictionary(a => a.OrderID);
            var customerIds = orders.Values.Where(a => a.CustomerID != null).Select(a => a.CustomerID.Value).Distinct().ToList();
            var customers = fsql.Select<CustomersLite>().Where(a => customerIds.Contains(a.CustomerID)).ToList().ToDictionary(a => a.CustomerID, a => a.CompanyName);
            var employeeIds = orders.Values.Where(a => a.EmployeeID != null).Select(a => a.EmployeeID.Value).Distinct().ToList();
            var employees = fsql.Select<Employees>().Where(a => employeeIds.Contains(a.EmployeeID)).ToList().ToDictionary(a => a.EmployeeID, a => $"{a.FirstName} {a.LastName}".Trim());
            foreach (var l in lines)
            {
                if (!orders.TryGetValue(l.OrderID, out var o)) continue;
                l.CompanyName = o.CustomerID != null && customers.TryGetValue(o.CustomerID.Value, out var n) ? n : null;
                l.EmployeeName = o.EmployeeID != null && employees.TryGetValue(o.EmployeeID.Value, out var e) ? e : null;
                l.MidSubTotal = l.SubTotal;
                l.FinalSubTotal = o.SubTotal;
                l.Diff = (l.FinalSubTotal ?? 0) - (l.MidSubTotal ?? 0);
                l.color = l.Diff != 0 ? Color.Red : (Color?)null;
            }
            return lines;
        }
    }
}

namespace DORVOLIO.Models.Entity
{
    /// <summary>What the edit analysis adds to a log line (not stored).</summary>
    public partial class Sys_log
    {
        [Column(IsIgnore = true)] public string CompanyName { get; set; }
        [Column(IsIgnore = true)] public string EmployeeName { get; set; }
        [Column(IsIgnore = true)] public decimal? MidSubTotal { get; set; }
        [Column(IsIgnore = true)] public decimal? FinalSubTotal { get; set; }
        [Column(IsIgnore = true)] public decimal? Diff { get; set; }
        [Column(IsIgnore = true)] public Color? color { get; set; }
    }
}
