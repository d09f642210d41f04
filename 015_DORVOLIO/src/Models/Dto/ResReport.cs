/*
 * Describes one sales order as a report row. FreeSql maps it to a table, Newtonsoft.Json
 * serializes it, and BootstrapBlazor builds table columns from its attributes. Plain values are
 * read and written through StField. Display strings are computed by GetField from lambdas over
 * other properties. Each setter that feeds such a string passes that string's name to StField,
 * which ties the derived text to its inputs. Money columns use decimal(19,4) and N2 formatting.
 * ResReportExport pairs the shared money totals with four text fields.
 */
using DORVOLIO.LiHai;
using DORVOLIO.Models.Restaurant;
using BootstrapBlazor.Components;
using Densen.Component.BB;
using FreeSql.DataAnnotations;
using FreeSql.Internal.Model;
using MiniExcelLibs.Attributes;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 销售凭单
    /// </summary>
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true, ShowTips = true)]
    public class ResReport : DataTableBase
    {
        /// <summary>
        /// 主键
        /// </summary>
        [DisplayName("订单号")]
        [JsonProperty]
        [Column(IsPrimary = true)]
        public int OrderID { get => StField(); set => StField(value); }

        /// <summary>
        /// The setter passes the 页面绑定可传递 and 统计 flags and names both date strings, so a new
        /// OrderDate reaches the yyyy-MM-dd and dd/MM/yyyy texts as well as itself.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("日期")]
        [JsonProperty]
        public DateTime? OrderDate { get => StField(); set => StField(value, UI改变.页面绑定可传递 | UI改变.统计, nameof(OrderDateStr), nameof(OrderDateStrES),nameof(OrderDate)); }

        /// <summary>
        /// RequiredDate feeds only OrderDateStrFull. OrderDateStr and OrderDateStrES read OrderDate
        /// instead, so they are not named here.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("日期")]
        [JsonProperty]
        public DateTime? RequiredDate { get => StField(); set => StField(value, UI改变.页面绑定可传递 | UI改变.统计, nameof(OrderDateStrFull), nameof(RequiredDate)); }

        /// <summary>
        /// A null OrderDate gives an empty date part. A bracketed HisTotal is appended only when it
        /// exceeds SubTotal. For example, HisTotal 1234.5 with SubTotal 1000 appends " (1,234.50)"
        /// under an English culture, and equal totals append nothing.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("日期")]
        [JsonProperty]
        public string OrderDateStr { get => GetField(() => (!OrderDate.HasValue ? "" : OrderDate.Value.ToString("yyyy-MM-dd")) + (HisTotal > SubTotal ? $" ({HisTotal:N2})" : "")); }

        /// <summary>
        /// Same rule as OrderDateStr with a day-first pattern. With no date but HisTotal above
        /// SubTotal, the result is only the bracketed amount with its leading space.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("Fecha")]
        [JsonProperty]
        public string OrderDateStrES { get => GetField(() => (!OrderDate.HasValue ? "" : OrderDate.Value.ToString("dd/MM/yyyy")) + (HisTotal > SubTotal ? $" ({HisTotal:N2})" : "")); }

        /// <summary>
        /// Gives an empty string for a null RequiredDate, otherwise the date with 24-hour time to
        /// the minute.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("Fecha")]
        [JsonProperty]
        public string OrderDateStrFull { get => GetField(() => !RequiredDate.HasValue ? "" : RequiredDate.Value.ToString("yyyy-MM-dd HH:mm")); }

        /// <summary>
        /// A count of 0 yields "", and 3 yields "Ticket:3".
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("Ticket")]
        [JsonProperty]
        public string TicketCountStr { get => GetField(() => TicketCount != 0 ? $"Ticket:{TicketCount}" : ""); }

        /// <summary>
        /// The setter names TicketCountStr so the label follows the count. The hidden column
        /// formats with N0, showing no decimals.
        /// </summary>
        [DisplayName("Ticket")]
        [JsonProperty]
        [AutoGenerateColumn(Visible = false, FormatString = "N0", Align = Alignment.Right)]
        public long TicketCount { get => StField(); set => StField(value, nameof(TicketCountStr)); }

        [DisplayName("台号")]
        [JsonProperty]
        public string CustomerID { get => StField(); set => StField(value); }

        /// <summary>
        /// Both FacturaID and InvoiceLabel name FacturaIDStr, because that string joins the two.
        /// </summary>
        [DisplayName("发票")]
        [JsonProperty]
        public int? FacturaID { get => StField(); set => StField(value, nameof(FacturaIDStr)); }

        [AutoGenerateColumn(ShownWithBreakPoint = BreakPoint.ExtraLargeDevice, Align = Alignment.Left)]
        [DisplayName("发票信息")]
        [JsonProperty]
        [Column(StringLength = 100)]
        public string InvoiceLabel { get => StField(); set => StField(value, nameof(FacturaIDStr)); }

        /// <summary>
        /// A null label becomes "" and a null ID prints nothing. Label "A-" with ID 17 gives
        /// "A-17", and both null give "".
        /// </summary>
        [AutoGenerateColumn(Visible = false, TextWrap = true)]
        [DisplayName("发票")]
        [JsonProperty]
        public string FacturaIDStr { get => GetField(() => $"{(InvoiceLabel ?? "")}{FacturaID}"); }

        /// <summary>
        /// MapType string stores the enum as text in a column of up to 50 characters.
        /// </summary>
        [AutoGenerateColumn(ShownWithBreakPoint = BreakPoint.ExtraLargeDevice, Align = Alignment.Center)]
        [DisplayName("状态")]
        [JsonProperty]
        [Column(StringLength = 50, MapType = typeof(string))]
        public OrderStatus? Status { get => StField(); set => StField(value); }

        /// <summary>
        /// SubTotal names both date strings because they compare HisTotal against it.
        /// </summary>
        [DisplayName("金额")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal SubTotal { get => StField(); set => StField(value, UI改变.页面绑定可传递 | UI改变.统计, nameof(OrderDateStr), nameof(OrderDateStrES),nameof(SubTotal)); }

        /// <summary>
        /// HisTotal appears to users only inside the date strings, and only when it is greater than
        /// SubTotal.
        /// </summary>
        [DisplayName("历史金额")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Visible = false)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal HisTotal { get => StField(); set => StField(value, UI改变.页面绑定可传递 | UI改变.统计, nameof(OrderDateStr), nameof(OrderDateStrES), nameof(HisTotal)); }

        /// <summary>
        /// Cash, VISA, PayOthers and Vouchers name no dependents, and their columns show only at
        /// the extra-large breakpoint.
        /// </summary>
        [DisplayName("现金")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.ExtraLargeDevice)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal Cash { get => StField(); set => StField(value); }

        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.ExtraLargeDevice)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal VISA { get => StField(); set => StField(value); }

        [DisplayName("其他")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.ExtraLargeDevice)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal PayOthers { get => StField(); set => StField(value); }

        [DisplayName("代金券")]
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, ShownWithBreakPoint = BreakPoint.ExtraLargeDevice)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal Vouchers { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        public string ShipCity { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [DisplayName("电子发票UUID")]
        [JsonProperty]
        public string EInvoiceUUID { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [DisplayName("电子发票备注")]
        [JsonProperty]
        public string EInvoiceNote { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [DisplayName("电子发票")]
        [JsonProperty]
        public string EInvoiceNumber { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [DisplayName("税率")]
        public string IvaDetalles { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [Column(StringLength = 150)]
        [DisplayName("发票抬头")]
        public string txtInvoice { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [Column(StringLength = 150)]
        [DisplayName("发票名称")]
        public string InvoiceTitle { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [Column(StringLength = 150)]
        [DisplayName("员工")]
        public string Employee { get => StField(); set => StField(value); }

        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("人数")]
        public int? Body { get => StField(); set => StField(value); }

    }

    /// <summary>
    /// Inherits SubTotal, Cash, VISA, PayOthers and Vouchers from ResReportTotalBase and adds
    /// text-only descriptive fields.
    /// </summary>
    public class ResReportExport : ResReportTotalBase
    {
        /// <summary>
        /// These four fields are strings, unlike the typed date, invoice and table fields of
        /// ResReport.
        /// </summary>
        public string Date { get => StField(); set => StField(value); }
        public string Title { get => StField(); set => StField(value); }
        public string Factura { get => StField(); set => StField(value); }
        public string Mesa { get => StField(); set => StField(value); }

    }

}
