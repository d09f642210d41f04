/*
 * Bundles one report: order rows, their totals, cost account entries, tax detail text, and its
 * 报表类型, which defaults to 日报表.
 */
using DORVOLIO.LiHai;
using DORVOLIO.Models.Restaurant;
using System.Collections.Generic;

namespace DORVOLIO.Models.Dto
{
    public class ResReportFull : DataTableBase
    {
        public List<ResReport> ResReport;
        public List<ResReportTotal> ResReportTotal;
        public List<ResCostAccount> ResReportRunningAccount;
        public string IvaDetalles { get => StField(); set => StField(value); }

        public 报表类型 报表类型 = 报表类型.日报表;
    }

}
