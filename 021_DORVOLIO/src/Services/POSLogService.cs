using System;
using System.Collections.Concurrent;
using System.Threading.Tasks;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using Microsoft.Extensions.Logging;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The program's own log in the store: sales (Sys_log_All, Sys_log), purchases (Sys_log_All_B) and each customer's
    /// account (cus_log). A line that can't be written yet (no store chosen) waits and goes in with the next write.
    /// </summary>
    public class POSLogService
    {
        private readonly SessionState state;
        private readonly ILogger<POSLogService> logger;
        private readonly ConcurrentQueue<object> 待写 = new ConcurrentQueue<object>();

        public POSLogService(SessionState state, ILogger<POSLogService> logger)
        {
            this.state = state;
            this.logger = logger;
        }

        /// <summary>A sale's line: the order (a number or its text) and what happened, with the amount.</summary>
        public void sale(object orderID, string msg, decimal subTotal = 0) =>
            写(new Sys_log_All { OrderID = orderID.ToInt(), OrderDate = DateTime.Now, Employye = msg, SubTotal = subTotal });

        /// <summary>An order's edit, in the system log.</summary>
        public void sale_Syslog(int orderID, string msg, decimal subTotal = 0) =>
            写(new Sys_log { OrderID = orderID, OrderDate = DateTime.Now, Employye = msg, SubTotal = subTotal });

        /// <summary>A purchase's line.</summary>
        public void buy(object orderID, string msg, decimal subTotal = 0) =>
            写(new Sys_log_All_B { OrderID = orderID.ToInt(), OrderDate = DateTime.Now, Employye = msg, SubTotal = subTotal });

        /// <summary>A line of a customer's account: payments negative, sales positive.</summary>
        public void Set_log_cus(int customerID, string msg, decimal subTotal) =>
            写(new cus_log { CID = customerID, OrderDate = DateTime.Now, Employye = msg, SubTotal = subTotal, Suma = subTotal });

        /// <summary>Writes the given line (none: only those waiting) to the store; gives how many went in.</summary>
        public Task<int> WriteSaleLog(object line) => Task.Run(() =>
        {
            if (line != null) 待写.Enqueue(line);
            return 写入();
        });

        /// <summary>A line of the system log (Sys_log) of the store given, marked with its kind; errors are dropped.</summary>
        public static void saleLog(IFreeSql fsql, string msg, DORVOLIO.Enums.SysLog类型 type, int orderID, decimal subTotal)
        {
            try
            {
                fsql?.Insert(new Sys_log { OrderID = orderID, OrderDate = DateTime.Now, Employye = $"[{type}] {msg}", SubTotal = subTotal }).ExecuteAffrows();
            }
            catch (Exception ex)
            {
                Ultis.Log("saleLog: " + ex.Message);
            }
        }

        private void 写(object line)
        {
            logger?.LogInformation(line is cus_log c ? $"[cus {c.CID}] {c.Employye} {c.SubTotal}" : line is Sys_log s ? $"[{s.OrderID}] {s.Employye} {s.SubTotal}" : line.ToString());
            待写.Enqueue(line);
            写入();
        }

        private int 写入()
        {
            var n = 0;
            IFreeSql fsql;
            try { fsql = state.fsql; } catch { fsql = null; }
            if (fsql == null) return 0;
            while (待写.TryPeek(out var line))
            {
                try
                {
                    switch (line)
                    {
                        case Sys_log_All a: fsql.Insert(a).ExecuteAffrows(); break;
                        case Sys_log_All_B b: fsql.Insert(b).ExecuteAffrows(); break;
                        case Sys_log s: fsql.Insert(s).ExecuteAffrows(); break;
                        case cus_log c: fsql.Insert(c).ExecuteAffrows(); break;
                    }
                }
                catch (Exception ex)
                {
                    logger?.LogError(ex, "POSLogService: " + ex.Message);
                    return n;
                }
                待写.TryDequeue(out _);
                n++;
            }
            return n;
        }
    }
}
