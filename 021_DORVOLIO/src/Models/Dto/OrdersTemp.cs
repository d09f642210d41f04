using System;
using System.Collections.Generic;
using System.Linq;
using DORVOLIO.Models.Entity;

namespace DORVOLIO.Models.Dto
{
    /// <summary>One bar of a sales chart: a day of the month or a month of the year.</summary>
    public class OrdersTempUnit
    {
        public int DateUnit { get; set; }
        public int TicketCount { get; set; }
        public decimal Total { get; set; }
        public decimal Profits { get; set; }
        public decimal TotalNeedPay { get; set; }
    }

    /// <summary>
    /// The sales charts' figures (007 FormOrders*Charts): the closed orders of a month by day, or of a year by
    /// month; the NeedPay ones keep only the orders not fully paid (SubTotal above Receivd).
    /// </summary>
    public static class OrdersTemp
    {
        public static List<OrdersTempUnit> Orders(IFreeSql fsql, int month, int year) => 按日(查询(fsql, year, month, false), year, month);
        public static List<OrdersTempUnit> OrdersNeedPay(IFreeSql fsql, int month, int year) => 按日(查询(fsql, year, month, true), year, month);
        public static List<OrdersTempUnit> OrdersYears(IFreeSql fsql, int year) => 按月(查询(fsql, year, null, false));
        public static List<OrdersTempUnit> OrdersNeedPayYears(IFreeSql fsql, int year) => 按月(查询(fsql, year, null, true));

        private static List<Orders> 查询(IFreeSql fsql, int year, int? month, bool needPay)
        {
            var start = new DateTime(year, month ?? 1, 1);
            var end = month.HasValue ? start.AddMonths(1) : start.AddYears(1);
            var list = fsql.Select<Orders>().Where(a => a.OrderDate >= start && a.OrderDate < end && a.Status == "已结账").ToList();
            return needPay ? list.Where(a => (a.SubTotal ?? 0) > (a.Receivd ?? 0)).ToList() : list;
        }

        private static List<OrdersTempUnit> 按日(List<Orders> list, int year, int month) =>
            Enumerable.Range(1, DateTime.DaysInMonth(year, month)).Select(d => 合计(d, list.Where(a => a.OrderDate.Value.Day == d))).ToList();

        private static List<OrdersTempUnit> 按月(List<Orders> list) =>
            Enumerable.Range(1, 12).Select(m => 合计(m, list.Where(a => a.OrderDate.Value.Month == m))).ToList();

        private static OrdersTempUnit 合计(int unit, IEnumerable<Orders> orders) => new OrdersTempUnit
        {
            DateUnit = unit,
            TicketCount = orders.Count(),
            Total = orders.Sum(a => a.SubTotal ?? 0),
            Profits = orders.Sum(a => a.Profits ?? 0),
            TotalNeedPay = orders.Sum(a => (a.SubTotal ?? 0) - (a.Receivd ?? 0)),
        };
    }

    /// <summary>
    /// The turnover target chart (007 FormTurnoverTask): each month of the year with its target (TurnoverTask),
    /// the closed orders' total and the share of the target reached.
    /// </summary>
    public static class TurnoverTaskTemp
    {
        public static List<TurnoverTask> FetchTurnoverTasks(IFreeSql fsql, int year)
        {
            var tasks = fsql.Select<TurnoverTask>().Where(a => a.Year == year).ToList();
            var totals = OrdersTemp.OrdersYears(fsql, year);
            return totals.Select(t =>
            {
                var task = tasks.FirstOrDefault(a => a.Month == t.DateUnit) ?? new TurnoverTask { Year = year, Month = t.DateUnit };
                task.Total = t.Total;
                task.TurnoverRate = task.Turnover > 0 ? t.Total / task.Turnover : 0;
                return task;
            }).ToList();
        }
    }
}
