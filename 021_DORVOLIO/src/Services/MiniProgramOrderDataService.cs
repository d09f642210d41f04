using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using DORVOLIO.Models.Entity;
using FreeSql;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The orders customers place through the mini program (FormMiniWebAPP, FormShowMergeOrders): found by status,
    /// dates and text; their lines; handed to the warehouse (WMS) once a customer's sent orders are merged into one;
    /// sent on to the shop as an order of the store.
    /// </summary>
    public class MiniProgramOrderDataService : DataServiceBase<MiniOrders>
    {
        const string 已发送 = "发送成功";

        public string SelectedStatus { get; set; } = "";
        public DateTime 起始日期 { get; set; } = DateTime.Today;
        public DateTime 结束日期 { get; set; } = DateTime.Today;
        /// <summary>The dates filter the list (off: all dates).</summary>
        public bool 日期范围 { get; set; }
        public MiniOrders objOneItem2 { get; set; }
        public List<MiniOrderDetails> _miniOrderDetailsList { get; set; } = new List<MiniOrderDetails>();
        /// <summary>The customer's sent orders to merge before one goes to the warehouse.</summary>
        public List<MiniOrders> _itemMergeList { get; set; } = new List<MiniOrders>();
        public bool ShowMergeOrders { get; set; }

        public MiniProgramOrderDataService()
        {
            Title = "小程序订单";
            排序字段 = nameof(MiniOrders.OrderDate);
        }

        protected override ISelect<MiniOrders> 查询()
        {
            var text = SearchText;
            var status = SelectedStatus;
            var from = 起始日期.Date;
            var to = 结束日期.Date.AddDays(1);
            return base.查询()
                .WhereIf(!string.IsNullOrEmpty(status) && status != "全部" && status != "all", a => a.Status == status)
                .WhereIf(日期范围, a => a.OrderDate >= from && a.OrderDate < to)
                .WhereIf(!string.IsNullOrEmpty(text), a => a.MiniOrderId.Contains(text) || a.CustomerName.Contains(text) || a.LinkmanPhone.Contains(text));
        }

        /// <summary>The lines of the order.</summary>
        public void 小程序销售记录详单(MiniOrders order)
        {
            var id = order.MiniOrderId;
            _miniOrderDetailsList = fsql.Select<MiniOrderDetails>().Where(a => a.MiniOrderId == id).ToList();
        }

        List<MiniOrders> 同客户已发送(MiniOrders item)
        {
            string name = item.CustomerName, phone = item.LinkmanPhone;
            return fsql.Select<MiniOrders>().Where(a => a.Status == 已发送 && a.CustomerName == name && a.LinkmanPhone == phone).OrderBy(a => a.ID).ToList();
        }

        /// <summary>
        /// The sent order goes to the warehouse (its status becomes 状态). While the same customer has other sent
        /// orders, none goes: they are listed for merging (ShowMergeOrders) and false is returned.
        /// </summary>
        public Task<bool> 单据转WMS(MiniOrders item, string 状态)
        {
            var same = 同客户已发送(item);
            if (same.Count > 1)
            {
                _itemMergeList = same;
                ShowMergeOrders = true;
                return Task.FromResult(false);
            }
            item.Status = 状态;
            var id = item.ID;
            return Task.FromResult(fsql.Update<MiniOrders>().Set(a => a.Status, 状态).Where(a => a.ID == id).ExecuteAffrows() == 1);
        }

        /// <summary>The merge list's rows all chosen (全选), none (取消) or the other way round (反选).</summary>
        public void 合并单据选择(string 方式)
        {
            foreach (var a in _itemMergeList)
                a.Selected = 方式 == "全选" || (方式 == "反选" && !a.Selected);
            _itemMergeList = _itemMergeList.ToList();
        }

        /// <summary>
        /// The chosen orders of the merge list (all when none is chosen) become the first of them: their lines move
        /// to it and its quantity and amount add theirs; the others are deleted, or marked 已处理 when kept.
        /// </summary>
        public Task 合并单据(bool 删除被合并单据)
        {
            var chosen = _itemMergeList.Where(a => a.Selected).ToList();
            if (chosen.Count == 0) chosen = _itemMergeList.ToList();
            if (chosen.Count < 2) return Task.FromResult(0);
            var first = chosen[0];
            fsql.Transaction(() =>
            {
                foreach (var o in chosen.Skip(1))
                {
                    var from = o.MiniOrderId;
                    fsql.Update<MiniOrderDetails>().Set(a => a.MiniOrderId, first.MiniOrderId).Where(a => a.MiniOrderId == from).ExecuteAffrows();
                    first.Qty = (first.Qty ?? 0) + (o.Qty ?? 0);
                    first.Amount = (first.Amount ?? 0) + (o.Amount ?? 0);
                    var id = o.ID;
                    if (删除被合并单据) fsql.Delete<MiniOrders>().Where(a => a.ID == id).ExecuteAffrows();
                    else fsql.Update<MiniOrders>().Set(a => a.Status, "已处理").Where(a => a.ID == id).ExecuteAffrows();
                }
                fsql.Update<MiniOrders>().Set(a => a.Qty, first.Qty).Set(a => a.Amount, first.Amount).Where(a => a.ID == first.ID).ExecuteAffrows();
            });
            _itemMergeList = 同客户已发送(first);
            return Task.FromResult(0);
        }

        /// <summary>
        /// The sent order becomes an open order of the shop's store (目标, else this session's) with its lines, of the
        /// customer with its phone (else the default customer 1), its amounts as the sale's totals give them: its
        /// status is 服务状态 and its remark says 单据备注 and the order's number; the mini program order gets 小程序状态.
        /// An order already sent (same number) is not sent again.
        /// </summary>
        public Task<bool> 连接并发送单据(IFreeSql 目标, MiniOrders item, string 小程序状态, string 单据备注, string 服务状态)
        {
            var store = 目标 ?? fsql;
            var sn = item.MiniOrderId;
            if (store.Select<Orders>().Where(a => a.sn == sn).Any()) return Task.FromResult(false);
            var lines = fsql.Select<MiniOrderDetails>().Where(a => a.MiniOrderId == sn).ToList();
            var customerId = store.Select<Customers>().Where(a => a.Phone == item.LinkmanPhone).First()?.CustomerID;
            // each line's product, found by its code as the sale finds a code typed into it (ID 0 and tax 0 when none),
            // and its amounts as the sale's totals give a line whose price holds the tax (单据合计处理), with no discount, as a sale's line
            var details = lines.Select(l =>
            {
                var code = l.UserCode;
                var p = store.Select<DORVOLIO.Models.Dto.ProductsLite>().Where(a => a.BarCode == code || a.UserCode == code).OrderBy(a => a.UserCode).First();
                var 含税 = (l.UnitPrice ?? 0) * (l.Quantity ?? 0);
                var 基数 = 含税 / (1 + (decimal)(p?.Tax ?? 0));
                return new OrderDetails { ProductID = p?.ProductID ?? 0, BarCode = p?.BarCode, UserCode = l.UserCode, ProductName = l.ProductName, Tax = p?.Tax ?? 0, UnitPricePuchase = p?.PricePurchase, UnitPrice = l.UnitPrice, Quantity = l.Quantity, Discount = 0, PriceIncTax = 含税, PriceBase = 基数, TaxC = 含税 - 基数 };
            }).ToList();
            var order = new Orders
            {
                sn = sn,
                OrderDate = DateTime.Now,
                Status = 服务状态,
                Remark = $"{单据备注} {sn} {item.Remark}".Trim(),
                CustomerID = customerId ?? 1,
                PayMode = item.PayMode,
                SubTotal = item.Amount,
                TaxC = details.Sum(a => a.TaxC),
                PriceBase = details.Sum(a => a.PriceBase),
                PriceIncTax = details.Sum(a => a.PriceIncTax),
                AttachTax = 0,
            };
            store.Transaction(() =>
            {
                order.OrderID = (int)store.Insert(order).ExecuteIdentity();
                foreach (var d in details)
                {
                    d.OrderID = order.OrderID;
                    store.Insert(d).ExecuteAffrows();
                }
            });
            item.Status = 小程序状态;
            var id = item.ID;
            fsql.Update<MiniOrders>().Set(a => a.Status, 小程序状态).Where(a => a.ID == id).ExecuteAffrows();
            return Task.FromResult(true);
        }

        /// <summary>Every sent order of the list is sent on to the shop; true when all went.</summary>
        public async Task<bool> 连接并转发单据Reserve()
        {
            var ok = true;
            foreach (var item in _itemList.Where(a => a.Status == 已发送).ToList())
                ok &= await 连接并发送单据(null, item, "已接收", "新网络订单", "服务中");
            return ok;
        }
    }
}
