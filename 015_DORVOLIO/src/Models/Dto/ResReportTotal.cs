/*
 * Holds summed money figures for a report, each a decimal(19,4) column with right-aligned N2
 * formatting. ResReportTotal adds ticket and Body counts on top of these. Every setter here names
 * only its own property to StField, since no derived strings depend on these totals.
 */
using DORVOLIO.LiHai;
using BootstrapBlazor.Components;
using Densen.Component.BB;
using FreeSql.DataAnnotations;
using MiniExcelLibs.Attributes;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// Counts are long here, while ResReport.Body is int?, so summed counts have wider range.
    /// </summary>
    public class ResReportTotal : ResReportTotalBase
    {
        [JsonProperty]
        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Right)]
        public long TicketCount { get => StField(); set => StField(value, nameof(TicketCount)); }

        [JsonProperty]
        public long Body { get => StField(); set => StField(value, nameof(Body)); }
    }

    /// <summary>
    /// ResReportTotal and ResReportExport both inherit these five fields, so a change here alters
    /// both.
    /// </summary>
    public class ResReportTotalBase : DataTableBase
    {
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        public decimal SubTotal { get => StField(); set => StField(value, nameof(SubTotal)); }
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        public decimal Cash { get => StField(); set => StField(value, nameof(Cash)); }
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        public decimal VISA { get => StField(); set => StField(value, nameof(VISA)); }
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        public decimal PayOthers { get => StField(); set => StField(value, nameof(PayOthers)); }
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        public decimal Vouchers { get => StField(); set => StField(value, nameof(Vouchers)); }
    }
}
