using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using Newtonsoft.Json;
using FreeSql.DataAnnotations;
using BootstrapBlazor.Components;
using DORVOLIO.Models.Dto;
namespace DORVOLIO.Models.Entity;

/// <summary>
/// Opt-in means Newtonsoft writes and reads only members carrying JsonProperty, so the Orders
/// navigation and the private sink field stay out of JSON.
/// </summary>
[Newtonsoft.Json.JsonObject(MemberSerialization.OptIn)]
public class E_Invoice : DataTableBase
{
    /// <summary>
    /// Receives every value assigned to the *Str properties, whose getters never read it. An
    /// assignment from JSON deserialization or a table editor therefore leaves the underlying
    /// request or response object unchanged.
    /// </summary>
    private String? _blankStr;
    /// <summary>
    /// FreeSql identity key, so the database assigns it on insert; the table sorts on it descending
    /// by default, which lists the highest IDs first.
    /// </summary>
    [AutoGenerateColumn(DefaultSort = true, DefaultSortOrder = SortOrder.Desc)]
    [JsonProperty]
    [Column(IsPrimary = true, IsIdentity = true)]
    public Int32 ID { get; set; }
    // 开票日期
    [AutoGenerateColumn(FormatString = "yyyy-MM-dd HH:mm:ss")]
    [JsonProperty]
    [DisplayName("日期")]
    public DateTime? RequestDate { get; set; } = DateTime.Now;
    /// <summary>
    /// Foreign key that the Orders navigation below resolves through. As a plain Int32, an unset
    /// value is 0 rather than null.
    /// </summary>
    [JsonProperty]
    [DisplayName("流水号")]
    public Int32 OrderID { get; set; }
    /// <summary>
    /// FreeSql loads this navigation by matching OrderID. It is hidden from the table and, lacking
    /// JsonProperty, left out of JSON.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [Navigate(nameof(OrderID))]
    public virtual ResOrders Orders { get; set; }
    /// <summary>
    /// 前导代码
    /// </summary>
    [DisplayName("前缀")]
    [JsonProperty]
    public String serie { get; set; }
    /// <summary>
    /// 小票模式
    /// </summary>
    [DisplayName("小票")]
    [JsonProperty]
    public Boolean IsTicket { get; set; }
    [DisplayName("客户")]
    [JsonProperty]
    public String CustomerName { get; set; }
    [DisplayName("发票号")]
    [JsonProperty]
    public String numero { get; set; }
    /// <summary>
    /// ShowTips with TextEllipsis truncates a long value in its table cell and shows the full text
    /// on hover.
    /// </summary>
    [AutoGenerateColumn(ShowTips = true, TextEllipsis = true)]
    [DisplayName("UUID")]
    [JsonProperty]
    public String? UUID { get; set; }
    /// <summary>
    /// A StringLength of -1 asks FreeSql for an unbounded text column instead of a sized varchar,
    /// so long URLs are not cut off.
    /// </summary>
    [AutoGenerateColumn(ShowTips = true, TextEllipsis = true)]
    [DisplayName("Url")]
    [JsonProperty]
    [Column(StringLength = -1)]
    public String? Url { get; set; }
    /// <summary>
    /// A StringLength of -2 maps to FreeSql's largest text type, the same as every JsonMap column
    /// below, so error text has no length cap.
    /// </summary>
    [AutoGenerateColumn(ShowTips = true, TextEllipsis = true)]
    [JsonProperty]
    [Column(StringLength = -2)]
    public String? Error { get; set; }
    /// <summary>
    /// JsonMap makes FreeSql store this object as one JSON string column and rebuild it on read. It
    /// is kept out of the table, where RequestTbaiStr shows it instead.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据")]
    public TicketBAI.FacturasAlta? RequestTbai { get; set; }
    /// <summary>
    /// Computed on each get from RequestTbai, or null when that is null. IsIgnore keeps it out of
    /// the database, while JsonProperty keeps it in JSON output, so JSON carries both the object
    /// and its text.
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据")]
    public String? RequestTbaiStr { get => RequestTbai?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// Response counterpart of RequestTbai, stored the same way as a JsonMap column.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据")]
    public TicketBAI.FacturasRespone? ResponseTbai { get; set; }
    /// <summary>
    /// The setter discards into the sink field, so editing this text never alters ResponseTbai.
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据")]
    public String? ResponseTbaiStr { get => ResponseTbai?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// The Guatemala request uses the outer GuatemalaEInvoice type, and the response below uses its
    /// nested response type.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据Guatemala")]
    public TicketBAI.GuatemalaEInvoice? RequestGuatemala { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据Gua")]
    public String? RequestGuatemalaStr { get => RequestGuatemala?.ObjectToJsonIndented(); set => _blankStr = value; }
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据Guatemala")]
    public TicketBAI.GuatemalaEInvoice.GuatemalaEInvoiceRespone? ResponseGuatemala { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据Gua")]
    public String? ResponseGuatemalaStr { get => ResponseGuatemala?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// The Ecuador request and response types are both nested inside TicketBAI.EcuadorEInvoice.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据Ecuador")]
    public TicketBAI.EcuadorEInvoice.EcuadorInvoice? RequestEcuador { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据Ecua")]
    public String? RequestEcuadorStr { get => RequestEcuador?.ObjectToJsonIndented(); set => _blankStr = value; }
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据Ecuador")]
    public TicketBAI.EcuadorEInvoice.EcuadorEInvoiceRespone? ResponseEcuador { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据Ecua")]
    public String? ResponseEcuadorStr { get => ResponseEcuador?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// The Peru pair follows the same layout: a JsonMap column plus an ignored string view.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据Peru")]
    public TicketBAI.PeruModels.PeruInvoice? RequestPeru { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据Peru")]
    public String? RequestPeruStr { get => RequestPeru?.ObjectToJsonIndented(); set => _blankStr = value; }
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据Peru")]
    public TicketBAI.PeruModels.PeruEInvoiceRespone? ResponsePeru { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据Peru")]
    public String? ResponsePeruStr { get => ResponsePeru?.ObjectToJsonIndented(); set => _blankStr = value; }
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据Portugal")]
    public TicketBAI.PortugalModels.PortugalInvoice? RequestPortugal { get; set; }
    /// <summary>
    /// Reserialized through ObjectToJsonIndented on every read, so a large stored object costs a
    /// full serialization each time it is accessed.
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据Portugal")]
    public String? RequestPortugalStr { get => RequestPortugal?.ObjectToJsonIndented(); set => _blankStr = value; }
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据Portugal")]
    public TicketBAI.PortugalModels.PortugalEInvoiceRespone? ResponsePortugal { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据Portugal")]
    public String? ResponsePortugalStr { get => ResponsePortugal?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// Panama's request type comes from TfhkaPaWebService, while its response type comes from
    /// TicketBAI.PanamaModels.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据Panama")]
    public TfhkaPaWebService.DocumentoElectronico? RequestPanama { get; set; }
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据Panama")]
    public String? RequestPanamaStr { get => RequestPanama?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// Declared ahead of ResponsePanama, which C# allows because member order does not affect
    /// references. Returns null while ResponsePanama is null.
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据Panama")]
    public String? ResponsePanamaStr { get => ResponsePanama?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// The VeriFactu and Salvador pairs that follow repeat this same object-column plus string-view
    /// layout.
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据Panama")]
    public TicketBAI.PanamaModels.PanamaEInvoiceRespone? ResponsePanama { get; set; }
    /// <summary>
    /// 发送的数据
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据")]
    public Verifac.AltaFacturaRequest? RequestVeriFactu { get; set; }
    /// <summary>
    /// 发送的数据
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据")]
    public String? RequestVeriFactuStr { get => RequestVeriFactu?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// 返回的数据
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据")]
    public Verifac.AltaFacturaResponse? ResponseVeriFactu { get; set; }
    /// <summary>
    /// 返回的数据
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据")]
    public String? ResponseVeriFactuStr { get => ResponseVeriFactu?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// 发送的Salvador数据
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("发送数据")]
    public Salvador.AltaFacturaRequest? RequestSalvador { get; set; }
    /// <summary>
    /// 发送的Salvador数据
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("发送数据")]
    public String? RequestSalvadorStr { get => RequestSalvador?.ObjectToJsonIndented(); set => _blankStr = value; }
    /// <summary>
    /// 返回的Salvador数据
    /// </summary>
    [AutoGenerateColumn(Ignore = true)]
    [JsonMap]
    [JsonProperty]
    [Column(StringLength = -2)]
    [DisplayName("接收数据")]
    public Salvador.AltaFacturaResponse? ResponseSalvador { get; set; }
    /// <summary>
    /// 返回的Salvador数据
    /// </summary>
    [AutoGenerateColumn(Visible = false, ShowTips = true, TextEllipsis = true, ComponentType = typeof(Textarea))]
    [JsonProperty]
    [Column(IsIgnore = true)]
    [DisplayName("接收数据")]
    public String? ResponseSalvadorStr { get => ResponseSalvador?.ObjectToJsonIndented(); set => _blankStr = value; }
}
