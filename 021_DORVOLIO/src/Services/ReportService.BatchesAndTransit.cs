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

    /// <summary>A row of the category filter: the name shown, the other name and the ID.</summary>
    public class 类别选项
    {
        public string CategoryName { get; set; }
        public string CategoryName2 { get; set; }
        public int CategoryID { get; set; }
    }

    /// <summary>A row of the supplier filter: the ID, the name shown and the contact.</summary>
    public class 供应商选项
    {
        public int SupplierID { get; set; }
        public string CompanyName { get; set; }
        public string ContactName { get; set; }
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
            var orderIds = fsql.Select<Orders>().Where(a => a.OrderDate >= start.Date && a.OrderDate < to)
                .WhereIf(!含未结账, a => a.Status == "已结账")
                .WhereIf(customerID.HasValue, a => a.CustomerID == customerID)
                .ToList().Select(a => a.OrderID).ToList();
            if (orderIds.Count == 0) return new List<销售排行项>();
            int min = orderIds.Min(), max = orderIds.Max();
            var ids = new HashSet<int>(orderIds);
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

        /// <summary>
        /// The batches (with their product) whose code, product barcode, user code or name holds 查找; of one product
        /// when productID is above 0; with 过期 only those expiring within 天数 days; with 过滤隐藏 not the hidden
        /// ones; with 过滤库存 only those with more stock than 库存.
        /// </summary>
        public List<ProductBatch> 批次查询(string 查找, int productID, bool 过期, int 天数, bool 过滤隐藏, bool 过滤库存, decimal 库存)
        {
            var limit = DateTime.Today.AddDays(天数);
            var stock = (int)库存;
            return fsql.Select<ProductBatch>().Include(a => a.ProductsNamePrices)
                .WhereIf(productID > 0, a => a.ProductID == productID)
                .WhereIf(过期, a => a.ExpiryDate <= limit)
                .WhereIf(过滤隐藏, a => a.Hide == false)
                .WhereIf(过滤库存, a => a.Quantity > stock)
                .ToList()
                .Where(a => string.IsNullOrWhiteSpace(查找) || new[] { a.BatchCode, a.BarCode, a.ProductsNamePrices?.UserCode, a.ProductName }.Any(t => t != null && t.Contains(查找)))
                .ToList();
        }

        /// <summary>
        /// The categories for a filter grid: the name (CategoryName2 with 中文), the other name and the ID; unless a
        /// choice is required (必选), a first row "all" with ID 0. The grids choose one row (单选).
        /// </summary>
        public List<类别选项> 类别列表(bool b单选, bool b必选 = false, bool filllByCN = false, string all = null)
        {
            var list = fsql.Select<Categories>().OrderBy(a => a.CategoryName).ToList()
                .Select(a => new 类别选项
                {
                    CategoryName = filllByCN && !string.IsNullOrEmpty(a.CategoryName2) ? a.CategoryName2 : a.CategoryName,
                    CategoryName2 = filllByCN ? a.CategoryName : a.CategoryName2,
                    CategoryID = a.CategoryID,
                }).ToList();
            if (!b必选) list.Insert(0, new 类别选项 { CategoryName = all ?? "", CategoryID = 0 });
            return list;
        }

        /// <summary>The suppliers for a filter grid (ID, name, contact); unless required, a first row "all" with ID 0.</summary>
        public List<供应商选项> 供应商列表(bool b单选, bool b必选 = false, bool filllByCN = false, string all = null)
        {
            var list = fsql.Select<Suppliers>().OrderBy(a => a.CompanyName).ToList()
                .Select(a => new 供应商选项 { SupplierID = a.SupplierID, CompanyName = a.CompanyName, ContactName = a.ContactName }).ToList();
            if (!b必选) list.Insert(0, new 供应商选项 { SupplierID = 0, CompanyName = all ?? "" });
            return list;
        }

        /// <summary>
        /// Saves an employee edited under a job title (it keeps that title); the message says what failed, empty
        /// when saved.
        /// </summary>
        public string 职员管理详单SaveData(EmployeeTitle title, EmployeesLite employee)
        {
            if (title == null) return "请选择职称";
            if (employee == null) return "";
            employee.Title = title.Title;
            return fsql.Update<EmployeesLite>().SetSource(employee).ExecuteAffrows() == 0 ? $"保存职员出错 {employee.EmployeeID}" : "";
        }

        /// <summary>A new expiry-date group for the product (007 Form商品过期日), as stored.</summary>
        public ProductsDatesGroup 新建商品过期日(int productID)
        {
            var group = new ProductsDatesGroup { ProductID = productID };
            group.ID = (int)fsql.Insert(group).ExecuteIdentity();
            return group;
        }

        /// <summary>
        /// Saves a date line of the group (it stays the group's and its product's) with the time of the edit in
        /// LastOperation; the message says what failed, empty when saved.
        /// </summary>
        public string 商品过期日详单SaveData(ProductsDatesGroup group, ProductsDates line)
        {
            if (group == null) return "请选择商品";
            if (line == null) return "";
            line.GroupID = group.ID;
            line.ProductID ??= group.ProductID;
            line.LastOperation = DateTime.Now.ToString("yyyy-MM-dd HH:mm");
            var n = line.ID == 0 ? fsql.Insert(line).ExecuteAffrows() : fsql.Update<ProductsDates>().SetSource(line).ExecuteAffrows();
            return n == 0 ? "保存详单出错" : "";
        }

        /// <summary>The settings screen's entries for this machine's settings (GlobalValue.appSetting).</summary>
        public List<设置类> GetWinformConfig() => 设置项(typeof(AppSetting));

        /// <summary>The settings screen's entries for the roaming options (AppSettingDataService.AppSettingAPI_461).</summary>
        public List<设置类> GetAppSetting461Config(object ds) => 设置项(ds.GetType());

        /// <summary>
        /// One entry per stored setting of the type: a check box for a flag, a number box for a number (whole or with
        /// decimals), a text box for a text; group, names and limits from its 特性 where it has one.
        /// </summary>
        internal static List<设置类> 设置项(Type type) =>
            type.GetProperties(System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Instance)
                .Where(p => p.CanRead && p.CanWrite && p.GetCustomAttributes(typeof(FreeSql.DataAnnotations.ColumnAttribute), true)
                    .OfType<FreeSql.DataAnnotations.ColumnAttribute>().All(c => !c.IsIgnore))
                .Select(p => (p, t: Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType, a: (特性)Attribute.GetCustomAttribute(p, typeof(特性))))
                .Where(x => x.t == typeof(bool) || x.t == typeof(string) || x.t == typeof(int) || x.t == typeof(long) || x.t == typeof(decimal) || x.t == typeof(double) || x.t == typeof(float))
                .Select(x => new 设置类
                {
                    Name = x.p.Name,
                    DisplayName = x.a?.TextCN ?? x.p.Name,
                    Description = x.a?.Description,
                    设置分组 = x.a?.分组 ?? Enums.设置分组.通用,
                    子分组 = x.a?.子分组 ?? "通用",
                    平台 = Enums.平台.Winform,
                    MaxLength = x.a?.MaxLength ?? 0,
                    控件 = x.t == typeof(bool) ? Enums.控件.CheckBox : x.t == typeof(string) ? Enums.控件.TextBox
                        : x.t == typeof(int) || x.t == typeof(long) ? Enums.控件.NumberBox0 : Enums.控件.NumberBox,
                })
                .OrderBy(a => a.Name).ToList();

        /// <summary>A new, unnamed product group (007 Form商品组合), as stored.</summary>
        public ProductGroup 新建商品组合()
        {
            var group = new ProductGroup { GroupName = "" };
            group.ID = (int)fsql.Insert(group).ExecuteIdentity();
            return group;
        }

        /// <summary>Saves a product line of the group (it stays the group's); the message says what failed, empty when
        /// saved.</summary>
        public string 商品组合详单SaveData(ProductGroup group, ProductGroupDetails detail)
        {
            if (group == null) return "请选择商品组合";
            if (detail == null) return "";
            detail.GroupID = group.ID;
            var n = detail.ID == 0 ? fsql.Insert(detail).ExecuteAffrows() : fsql.Update<ProductGroupDetails>().SetSource(detail).ExecuteAffrows();
            return n == 0 ? "保存详单出错" : "";
        }

        /// <summary>A new customs document for the order (007 Form清关单), as stored.</summary>
        public TransportDocs2 新建清关单(int? orderID)
        {
            var doc = new TransportDocs2 { OrderID = orderID, ModifyDate = DateTime.Now };
            doc.ID = (int)fsql.Insert(doc).ExecuteIdentity();
            return doc;
        }

        /// <summary>
        /// The products in transit (with their product) whose code or name holds 查找; of one product when productID
        /// is above 0; with 到货 only those arriving within 天数 days; with 过滤隐藏 not the hidden ones; with 过滤库存
        /// only products with no more stock than 库存; with 仅在途 only lines still to arrive.
        /// </summary>
        public List<ProductsInTransit> 在途查询(string 查找, int productID, bool 到货, int 天数, bool 过滤隐藏, bool 过滤库存, decimal 库存, bool 仅在途)
        {
            var limit = DateTime.Today.AddDays(天数 + 1);
            var today = DateTime.Today;
            return fsql.Select<ProductsInTransit>().Include(a => a.Products)
                .WhereIf(productID > 0, a => a.ProductID == productID)
                .WhereIf(到货, a => a.ArrivalDate < limit)
                .WhereIf(过滤隐藏, a => a.Hide == false)
                .WhereIf(仅在途, a => a.ArrivalDate >= today)
                .OrderBy(a => a.ArrivalDate)
                .ToList()
                .Where(a => !过滤库存 || (decimal)(a.UnitsInStock ?? 0) <= 库存)
                .Where(a => string.IsNullOrWhiteSpace(查找) || new[] { a.UserCode, a.BarCode, a.ProductName }.Any(t => t != null && t.Contains(查找)))
                .ToList();
        }

        /// <summary>
        /// The products in transit as a table: a row per product (编号, 品名), a column per arrival day (yyyy-MM-dd)
        /// with its quantity and, with 订货数, one beside it with the quantity ordered ("yyyy-MM-dd订货数"); then the
        /// totals (合计) and their purchase value (金额).
        /// </summary>
        public System.Data.DataTable 在途导出(List<ProductsInTransit> list, bool 订货数)
        {
            var table = new System.Data.DataTable("在途");
            table.Columns.Add("编号");
            table.Columns.Add("品名");
            var days = list.Where(a => a.ArrivalDate.HasValue).Select(a => a.ArrivalDate.Value.Date).Distinct().OrderBy(a => a).ToList();
            foreach (var day in days)
            {
                table.Columns.Add(day.ToString("yyyy-MM-dd"), typeof(int));
                if (订货数) table.Columns.Add(day.ToString("yyyy-MM-dd") + "订货数", typeof(int));
            }
            if (list.Count == 0) return table;
            foreach (var product in list.Where(a => a.ArrivalDate.HasValue).GroupBy(a => a.UserCode))
            {
                var row = table.NewRow();
                row["编号"] = product.Key;
                row["品名"] = product.First().ProductName;
                foreach (var day in product.GroupBy(a => a.ArrivalDate.Value.Date))
                {
                    row[day.Key.ToString("yyyy-MM-dd")] = day.Sum(a => a.Quantity);
                    if (订货数) row[day.Key.ToString("yyyy-MM-dd") + "订货数"] = day.Sum(a => a.OrderQuantity ?? 0);
                }
                table.Rows.Add(row);
            }
            var total = table.NewRow();
            var value = table.NewRow();
            total["编号"] = "合计";
            value["编号"] = "金额";
            foreach (var day in list.Where(a => a.ArrivalDate.HasValue).GroupBy(a => a.ArrivalDate.Value.Date))
            {
                total[day.Key.ToString("yyyy-MM-dd")] = day.Sum(a => a.Quantity);
                value[day.Key.ToString("yyyy-MM-dd")] = (int)day.Sum(a => a.Quantity * (a.PricePurchase ?? 0));
            }
            table.Rows.Add(total);
            table.Rows.Add(value);
            return table;
        }

        /// <summary>
        /// The batch movements (with product, customer and supplier) of "条码 批次" when 查找 holds both, else those whose
        /// barcode or batch holds it; of one product when productID is above 0; only sales or only purchases.
        /// </summary>
        public FreeSql.ISelect<ProductBatchList> Gen批次历史查询(string 查找, int productID, bool 仅销售, bool 仅进货)
        {
            var cb = 条码批次(查找);
            var text = 查找?.Trim();
            return fsql.Select<ProductBatchList>().Include(a => a.ProductsNamePrices).Include(a => a.CustomersNameOnlys).Include(a => a.SuppliersNameOnlys)
                .WhereIf(cb != null, a => a.BarCode == cb[0] && a.BatchCode == cb[1])
                .WhereIf(cb == null && !string.IsNullOrEmpty(text), a => a.BarCode.Contains(text) || a.BatchCode.Contains(text))
                .WhereIf(productID > 0, a => a.ProductID == productID)
                .WhereIf(仅销售, a => a.CustomerID != null)
                .WhereIf(仅进货, a => a.SupplierID != null);
        }

        /// <summary>
        /// Sets the stock of batch cb[1] of barcode cb[0] to what its movements give (bought less sold); its movements
        /// and "无异常" when it was right, else what changed.
        /// </summary>
        public (List<ProductBatchList> list, string msg) Gen批次修复(string[] cb)
        {
            string barCode = cb[0], batchCode = cb[1];
            var list = fsql.Select<ProductBatchList>().Where(a => a.BarCode == barCode && a.BatchCode == batchCode).ToList();
            var stock = (int)批次库存(list);
            var batches = fsql.Select<ProductBatch>().Include(a => a.ProductsNamePrices).Where(a => a.BatchCode == batchCode).ToList()
                .Where(a => a.BarCode == barCode).ToList();
            if (batches.Count == 0) return (list, $"没有批次 {barCode} {batchCode}");
            var wrong = batches.Where(a => a.Quantity != stock).ToList();
            if (wrong.Count == 0) return (list, "无异常");
            var msg = string.Join("\r\n", wrong.Select(a => $"{barCode} {batchCode}: {a.Quantity} → {stock}"));
            wrong.ForEach(a =>
            {
                a.Quantity = stock;
                a.ModifyDate = DateTime.Now;
                fsql.Update<ProductBatch>().SetSource(a).ExecuteAffrows();
            });
            return (list, msg);
        }

        /// <summary>The movements of every batch whose stock differs from what they give; "无异常" when there is none.</summary>
        public (List<ProductBatchList> list, string msg) Gen批次待修复()
        {
            var moves = fsql.Select<ProductBatchList>().ToList();
            var batches = fsql.Select<ProductBatch>().ToList();
            var wrong = moves.GroupBy(a => (a.ProductID, a.BatchCode))
                .Where(g => batches.Any(b => b.ProductID == g.Key.ProductID && b.BatchCode == g.Key.BatchCode && b.Quantity != (int)批次库存(g)))
                .ToList();
            return (wrong.SelectMany(a => a).ToList(), wrong.Count == 0 ? "无异常" : $"{wrong.Count} 个批次待修复");
        }

        private static decimal 批次库存(IEnumerable<ProductBatchList> moves) =>
            moves.Where(a => a.SupplierID != null).Sum(a => a.Quantity) - moves.Where(a => a.CustomerID != null).Sum(a => a.Quantity);

        /// <summary>"条码 批次" (or with a comma) as its two parts; null when the text is not two parts.</summary>
        private static string[] 条码批次(string text)
        {
            var cb = (text ?? "").Split(new[] { ' ', ',', '，' }, StringSplitOptions.RemoveEmptyEntries);
            return cb.Length == 2 ? cb : null;
        }
    }
}
