using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Threading.Tasks;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;

namespace DORVOLIO.Services
{
    /// <summary>A line of a goods receipt as it is exported to Excel (FormPurchase).</summary>
    public class 进货单导出项
    {
        [DisplayName("编号")] public string UserCode { get; set; }
        [DisplayName("条码")] public string BarCode { get; set; }
        [DisplayName("商品")] public string ProductName { get; set; }
        [DisplayName("数量")] public double Quantity { get; set; }
        [DisplayName("单价")] public decimal UnitPrice { get; set; }
        [DisplayName("合计")] public decimal Total { get; set; }
    }

    /// <summary>The line with the place where the product is kept.</summary>
    public class 进货单库位导出项 : 进货单导出项
    {
        [DisplayName("库位")] public string StorageLocation { get; set; }
    }

    /// <summary>The reports, lists and repairs that the main program's forms call.</summary>
    public partial class ReportService
    {
        /// <summary>The branch whose store the reports read (RemoteStrs.SQL; empty: this shop's).</summary>
        public string 多点数据选定 { get; set; }

        /// <summary>The connection string of the branch whose stock the purchase screen shows beside its own.</summary>
        public string 分店选定 { get; set; }

        /// <summary>The branch's stock of the product (by code, else barcode); null when it has none.</summary>
        public Task<double?> 显示分店2库存(string userCode, string barCode) => Task.Run(() =>
        {
            var branch = connector.ib连接数据(分店选定, 分店选定);
            var p = branch.Select<ProductsLite>().Where(a => a.UserCode == userCode).First()
                    ?? (string.IsNullOrEmpty(barCode) ? null : branch.Select<ProductsLite>().Where(a => a.BarCode == barCode).First());
            return p?.UnitsInStock;
        });

        /// <summary>The products the sale's search finds (where: the program's search condition; empty: all).</summary>
        public List<ProductsOrder> Products_FillOrderForm(string where) =>
            fsql.Select<ProductsOrder>().WhereIf(!string.IsNullOrEmpty(where), where).ToList();

        /// <summary>
        /// Orders that lost their invoice numbers (by the yearly restart of the numbering) get back those kept for
        /// them in InvoiceSerial; how many.
        /// </summary>
        public int 修复年复位丢失的发票号()
        {
            var kept = fsql.Select<InvoiceSerial>().Where(a => a.OrderID != null && (a.InvoiceA != null || a.InvoiceB != null || a.InvoiceC != null)).ToList();
            var n = 0;
            foreach (var k in kept)
            {
                var o = fsql.Select<Orders>().Where(a => a.OrderID == k.OrderID).First();
                if (o == null) continue;
                var facturaID = o.FacturaID ?? k.InvoiceA;
                var facturaID2 = o.FacturaID2 ?? k.InvoiceB;
                var facturaID3 = o.FacturaID3 ?? k.InvoiceC;
                if (facturaID == o.FacturaID && facturaID2 == o.FacturaID2 && facturaID3 == o.FacturaID3) continue;
                n += fsql.Update<Orders>().Set(a => a.FacturaID, facturaID).Set(a => a.FacturaID2, facturaID2).Set(a => a.FacturaID3, facturaID3).Where(a => a.OrderID == o.OrderID).ExecuteAffrows();
            }
            return n;
        }

        List<T> 进货单行<T>(string orderId, Func<PurchaseDetails, ProductsLite, T> 行) where T : 进货单导出项
        {
            var id = Convert.ToInt32(orderId);
            var lines = fsql.Select<PurchaseDetails>().Where(a => a.OrderID == id).OrderBy(a => a.ID).ToList();
            var ids = lines.Where(a => a.ProductID != null).Select(a => a.ProductID.Value).Distinct().ToList();
            var products = fsql.Select<ProductsLite>().Where(a => ids.Contains(a.ProductID)).ToList().ToDictionary(a => a.ProductID);
            return lines.Select(l =>
            {
                products.TryGetValue(l.ProductID ?? 0, out var p);
                var r = 行(l, p);
                r.UserCode = l.UserCode;
                r.BarCode = string.IsNullOrEmpty(l.BarCode) ? p?.BarCode : l.BarCode;
                r.ProductName = l.ProductName;
                r.Quantity = l.Quantity ?? 0;
                r.UnitPrice = l.UnitPrice ?? 0;
                r.Total = Math.Round((decimal)r.Quantity * r.UnitPrice * (100 - (l.Discount ?? 0)) / 100, 2);
                return r;
            }).ToList();
        }

        /// <summary>The lines of the goods receipt, to export.</summary>
        public List<进货单导出项> 导出进货单(string orderId) => 进货单行(orderId, (l, p) => new 进货单导出项());

        /// <summary>The lines of the goods receipt with each product's storage place.</summary>
        public List<进货单库位导出项> 导出带库位进货单(string orderId) => 进货单行(orderId, (l, p) => new 进货单库位导出项 { StorageLocation = p?.StorageLocation });

        /// <summary>The lines of the goods receipt, the leading characters 前导 taken off the codes that start with them.</summary>
        public List<进货单导出项> 过滤并导出进货单(string orderId, string 前导)
        {
            var list = 导出进货单(orderId);
            if (string.IsNullOrEmpty(前导)) return list;
            foreach (var r in list)
            {
                if (r.UserCode?.StartsWith(前导) == true) r.UserCode = r.UserCode.Substring(前导.Length);
                if (r.BarCode?.StartsWith(前导) == true) r.BarCode = r.BarCode.Substring(前导.Length);
            }
            return list;
        }

        /// <summary>The user (salesman) with this number: his number and name.</summary>
        public ConfigNameRes 销售员查询(int employeeId) =>
            fsql.Select<ConfigNameRes>().Where(a => a.EmployeeID == employeeId).First(a => new ConfigNameRes { EmployeeID = a.EmployeeID, UserID = a.UserID });

        /// <summary>
        /// The closed orders of the dates by their customer's area (postal code, city, region), those whose area holds
        /// 查找; 合并: one row an area with the count and sum of its orders; 保存: the rows are also stored in OrdersAnalysis.
        /// </summary>
        public List<OrdersAnalysis> 单据区域分析(DateTime from, DateTime to, string 查找, bool 合并, bool 保存)
        {
            var end = to.Date.AddDays(1);
            var orders = fsql.Select<OrdersLite>().Where(a => a.Status == "已结账" && a.OrderDate >= from.Date && a.OrderDate < end).ToList();
            var ids = orders.Where(a => a.CustomerID != null).Select(a => a.CustomerID.Value).Distinct().ToList();
            var customers = fsql.Select<CustomersLite>().Where(a => ids.Contains(a.CustomerID)).ToList().ToDictionary(a => a.CustomerID);
            var rows = orders.Select(o =>
            {
                customers.TryGetValue(o.CustomerID ?? 0, out var c);
                return new OrdersAnalysis { OrderID = o.OrderID, OrderDate = o.OrderDate, PostalCode = c?.PostalCode, City = c?.City, Region = c?.Region, Orders = 1, SubTotal = o.SubTotal ?? 0 };
            }).Where(a => string.IsNullOrEmpty(查找) || $"{a.PostalCode} {a.City} {a.Region}".Contains(查找)).ToList();
            if (合并)
                rows = rows.GroupBy(a => new { a.PostalCode, a.City, a.Region })
                    .Select(g => new OrdersAnalysis { PostalCode = g.Key.PostalCode, City = g.Key.City, Region = g.Key.Region, Orders = g.Count(), SubTotal = g.Sum(a => a.SubTotal) })
                    .OrderByDescending(a => a.SubTotal).ToList();
            if (保存) fsql.Insert(rows).ExecuteAffrows();
            return rows;
        }

        /// <summary>
        /// The commission settlements of the dates (all with 全部日期), of one salesman (employeeId or name; null and "*":
        /// all), of one kind of order ("全部": all) and one review state ("无": any); red those still owed.
        /// </summary>
        public List<Settlements> Settlements佣金报表(DateTime from, DateTime to, int? employeeId, bool 全部日期, string 单据类型, string 审核, string 业务员)
        {
            var end = to.Date.AddDays(1);
            var list = fsql.Select<Settlements>()
                .WhereIf(!全部日期, a => a.SettlementDate >= from.Date && a.SettlementDate < end)
                .WhereIf(employeeId != null, a => a.EmployeeID == employeeId)
                .WhereIf(!string.IsNullOrEmpty(单据类型) && 单据类型 != "全部", a => a.OrderType == 单据类型)
                .WhereIf(!string.IsNullOrEmpty(审核) && 审核 != "无", a => a.Review == 审核)
                .WhereIf(!string.IsNullOrEmpty(业务员) && 业务员 != "*", a => a.EmployeeName == 业务员)
                .OrderByDescending(a => a.SettlementDate).ToList();
            foreach (var s in list)
                s.color = (s.Arrears ?? 0) > 0 ? Color.Red : (Color?)null;
            return list;
        }

        /// <summary>The sales registered for commission in the dates (all with 全部日期), of one salesman (null: all), their due state brought up to date.</summary>
        public List<SalesRecord> SalesRecord销售记录表(DateTime from, DateTime to, int? employeeId, bool 全部日期)
        {
            SalesRecord.更新到期情况(fsql);
            var end = to.Date.AddDays(1);
            return fsql.Select<SalesRecord>()
                .WhereIf(!全部日期, a => a.SalesDate >= from.Date && a.SalesDate < end)
                .WhereIf(employeeId != null, a => a.EmployeeID == employeeId)
                .OrderByDescending(a => a.SalesDate).ToList();
        }
    }
}
