using System;
using System.Collections.Generic;
using System.Linq;
using DORVOLIO.Models.Entity;

namespace DORVOLIO.Services
{
    /// <summary>One product of the sales ranking.</summary>
    public class 销售排行项
    {
        public string BarCode { get; set; }
        public string ProductName { get; set; }
        public decimal Quantity { get; set; }
        public decimal Total { get; set; }
    }

    /// <summary>The reports and edits that 007's forms call.</summary>
    public partial class ReportService
    {
        /// <summary>
        /// The products sold between two days (closed orders; with 含未结账 all orders), by quantity or, with 按金额, by
        /// amount, optionally only those whose name or barcode holds 查找 and only one customer's; top rows (0: all).
        /// </summary>
        public List<销售排行项> 销售排行榜(DateTime start, DateTime end, string 查找, bool 按金额, bool 含未结账, int? customerID, int top)
        {
            var to = end.Date.AddDays(1);
            var orders = fsql.Select<Orders>().Where(a => a.OrderDate >= start.Date && a.OrderDate < to)
                .WhereIf(!含未结账, a => a.Status == "已结账")
                .WhereIf(customerID.HasValue, a => a.CustomerID == customerID)
                .ToList().Select(a => a.OrderID).ToList();
            if (orders.Count == 0) return new List<销售排行项>();
            int min = orders.Min(), max = orders.Max();
            var ids = new HashSet<int>(orders);
            var rows = fsql.Select<OrderDetails>().Where(a => a.OrderID >= min && a.OrderID <= max).ToList()
                .Where(a => ids.Contains(a.OrderID ?? 0))
                .Where(a => string.IsNullOrEmpty(查找) || (a.ProductName ?? "").Contains(查找) || (a.BarCode ?? "").Contains(查找))
                .GroupBy(a => new { a.BarCode, a.ProductName })
                .Select(g => new 销售排行项
                {
                    BarCode = g.Key.BarCode,
                    ProductName = g.Key.ProductName,
                    Quantity = g.Sum(a => a.Quantity ?? 0),
                    Total = g.Sum(a => (a.UnitPrice ?? 0) * (a.Quantity ?? 0) * (100 - (decimal)(a.Discount ?? 0)) / 100),
                });
            rows = 按金额 ? rows.OrderByDescending(a => a.Total) : rows.OrderByDescending(a => a.Quantity);
            return (top > 0 ? rows.Take(top) : rows).ToList();
        }
    }
}
