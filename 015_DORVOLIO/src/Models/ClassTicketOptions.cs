/*
 * Holds ticket printing, loyalty-point, company-header and printer settings as mutable properties
 * whose initializers supply the defaults. It also holds delegate properties through which a caller
 * plugs in message boxes, toasts and the print routines, plus two FreeSql handles. OrderTitle and
 * OrderExportOption are separate plain holders for a company heading and for export choices. None
 * of the three classes reads from or copies into another, so look-alike fields such as CompanyName
 * are independent.
 */
using static DORVOLIO.Model.Pay;
using DORVOLIO.Services.Models.WinForm;
using Newtonsoft.Json.Linq;
using System;
using FreeSql;

namespace DORVOLIO.Models
{
    /// <summary>
    /// Every property without an initializer starts at its type default: bools are false, ints 0,
    /// and strings, delegates and fsql null on a fresh instance. Only the initialized properties
    /// carry working defaults.
    /// </summary>
    public class TicketOptions
    {
        /// <summary>
        /// 打印语言选项1,2,3
        /// </summary>
        public int PrintTicketLang1 { get; set; }
        /// <summary>
        /// Unlike foot_txt, foot_txt2 and foot_txt3 have no default text and stay null until
        /// assigned.
        /// </summary>
        public string foot_txt2 { get; set; }
        public string foot_txt3 { get; set; }
        /// <summary>
        /// 总是打印客户资料
        /// </summary>
        public bool PrnTicketWithClientInfoAlways { get; set; }
        public bool Use3Units { get; set; }
        /// <summary>
        /// 打印数量合计
        /// </summary>
        public bool PrnTicketCountTotal { get; set; }
        /// <summary>
        /// 打印尾页折扣
        /// </summary>
        public bool prnTicketFootDto { get; set; }
        /// <summary>
        /// 变通解决某些小票机
        /// </summary>
        public bool Order_Out_Pedido { get; set; }
        public bool ValeUseOtherTicket { get; set; }
        public bool Use3SerialFacturaID { get; set; }
        /// <summary>
        /// 不打印单据号
        /// </summary>
        public bool NoShowOID { get; set; }

        /// <summary>
        /// 转积分
        /// </summary>
        public bool OrderPuntoSaveToPre { get; set; }
        /// <summary>
        /// 转积分时不包含其他
        /// </summary>
        public bool OrderPuntoSaveToPreNoIncOthers { get; set; }
        /// <summary>
        /// 转积分
        /// </summary>
        public decimal OrderPuntoSaveToPreRate { get; set; } = 1;

        /// <summary>
        /// 积分比率默认10
        /// </summary>
        public decimal OrderPuntoRate { get; set; } = 10;

        /// <summary>
        /// 启用积分按钮
        /// </summary>
        public bool OrdersPunto { get; set; }
        /// <summary>
        /// 远程积分
        /// </summary>
        public bool RemotePunto { get; set; }
        public int AlbaranP { get; set; } = 1;
        /// <summary>
        /// 打印客户代码
        /// </summary>
        public bool ImpValeCid1 { get; set; }
        /// <summary>
        /// Defaults to 48 rather than 0, so a freshly created options object already has a usable
        /// value here.
        /// </summary>
        public int PrnOneLineWords { get; set; } = 48;
        /// <summary>
        /// 代金券无签名
        /// </summary>
        public bool ValeNoPrnSignaturestamp { get; set; }
        /// <summary>
        /// 打印代金券时使用新的代金券资料的代金券代码
        /// </summary>
        public bool OrderUseSerialValeNO { get; set; }

        /// <summary>
        /// 打印票预览功能
        /// </summary>
        public bool PRINT_PREVIEW { get; set; }

        /// <summary>
        /// 广告开启
        /// </summary>
        public bool TickADEnable { get; set; }

        /// <summary>
        /// Same default as EInvoiceOptions.Sys_Default_Currency, but the two are separate
        /// properties; changing one leaves the other as it was.
        /// </summary>
        public string Sys_Default_Currency { get; set; } = "Euros";
        public string CashDrawer { get; set; }

        /// <summary>
        /// The embedded \n escapes split the footer into three lines. foot_txt_Vale starts with the
        /// same text but is its own string, so editing one does not change the other.
        /// </summary>
        public string foot_txt { get; set; } = "NO HACEMOS DEVOLUCION EN EFECTIVO!\nPERIODO DE CAMBIA EN 15 DIAS!SALVO TARA.\nMUCHAS GRACIAS POR SU VISITA";
        public string foot_txt_Vale { get; set; } = "NO HACEMOS DEVOLUCION EN EFECTIVO!\nPERIODO DE CAMBIA EN 15 DIAS!SALVO TARA.\nMUCHAS GRACIAS POR SU VISITA";

        public bool TicketPrintHead1 { get; set; } = true;
        /// <summary>
        /// 使用代金券余额不退现金打印新的代金券
        /// </summary>
        public bool 使用代金券余额不退现金打印新的代金券 { get; set; }
        public bool ImpAllNO { get; set; } = true;


        //公司信息
        public string CompanyName { get; set; } = "TIENDA EJEMPLO";
        public string CompanyName2 { get; set; } = "DEMO PROGRAMA";

        public string TaxNo { get; set; }
        public string CIF_text { get; set; } = "CIF:";


        public bool OrderSaveTime { get; set; } = true;
        public string Adress { get; set; }
        public string City { get; set; } = "CIUDAD EJEMPLO";
        public string Region { get; set; } = "Madrid";
        public string PostalCode { get; set; } = "00000";
        public string Phone { get; set; } = "91x xxx xxx";
        public string Fax { get; set; }
        public int DateFormat { get; set; }
        public bool prnTicketHeadNvLogo { get; set; }
        public bool prnTicketFootNvLogo { get; set; }
        public int NumericUpDownEndTicket { get; set; }

        public bool PrnHead1 { get; set; } = true;
        public bool PrnHead2 { get; set; } = true;

        public bool PrnHead2WhenFac { get; set; } = true;
        public bool PrnNifAlways { get; set; } = true;

        public string DirectPrint_Port { get; set; } = "LPT1";
        public int prn_LPTFont { get; set; } = 17;
        public int ipPrinterPort { get; set; } = 9100;
        public string ipPrinterIpAdress { get; set; }
        public string PrinterName { get; set; }
        /// <summary>
        /// Verbatim literals keep each backslash as written, so the concatenation gives two leading
        /// backslashes, the host text, one backslash and the final name, which is the form of a UNC
        /// network path.
        /// </summary>
        public string PrinterForNetwork { get; set; } = @"\\" + "127.0.0.1" + @"\x";

        public int ticket_qty_length { get; set; } = 11;
        public int TicketQRSize { get; set; }
        /// <summary>
        /// Each TicketOptions builds its own ClassTicketStrBase, so label texts changed on one
        /// instance do not leak into another.
        /// </summary>
        public ClassTicketStrBase TicketStr { get; set; } = new ClassTicketStrBase();
        public bool TicketWithGuid { get; set; }
        public bool TicketNew { get; set; } = true;
        /// <summary>
        /// Created eagerly so pay_info is non-null on a new instance, though the setter still lets
        /// a caller replace it with null.
        /// </summary>
        public Pay_Information pay_info { get; set; } = new Pay_Information();

        /// <summary>
        /// 不带星号产品合计
        /// </summary>
        public decimal 不带星号产品合计 { get; set; }
        public string details { get; set; }
        public DateTime dateStart { get; set; }
        public DateTime dateEnd { get; set; }
        /// <summary>
        /// POSNET
        /// </summary>
        public string POSNET_PORT { get; set; } = "None";
        public bool prnTaxNumber { get; set; }
        public int prnHead { get; set; }
        public string guidsn { get; set; }
        public bool printFootTime { get; set; }
        public string guidsn2 { get; set; }
        public string UUID { get; set; }
        public bool prnQRcode { get; set; }
        public bool beep { get; set; }
        public string PCNAME { get; set; }
        public string barcodeNo { get; set; }
        public string barcodeFoot { get; set; }
        /// <summary>
        /// 打印小票第二方联
        /// </summary>
        public bool PrnTicketFac { get; set; }
        public int OrderID { get; set; }
        /// <summary>
        /// 消息
        /// </summary>
        public Action<string, string> MsgBoxAction { get; set; }
        /// <summary>
        /// 系列番号打印
        /// </summary>
        public Action<string[]> SerialPrintAction { get; set; }
        /// <summary>
        /// 打印小票
        /// </summary>
        public Action<TicketOptions> PrintTicketAction { get; set; }
        /// <summary>
        /// 提示信息
        /// </summary>
        public Action<string> ToastAction { get; set; }
        /// <summary>
        /// 打印小票返回 产品行
        /// </summary>
        public Func<TicketOptions, string> PrintTicket2Action { get; set; }
        /// <summary>
        /// Starts as an empty JObject rather than null, so indexing a missing key returns null
        /// instead of failing on a null reference.
        /// </summary>
        public JObject _cfgs { get; set; } = new Newtonsoft.Json.Linq.JObject();
        public PosPublic pubs { get; set; } = new PosPublic();
        public bool OrderValeNoIncStarProducts { get; set; }
        public bool OrderPuntoDecimal { get; set; }
        public bool PuchaseInputPreBarcode { get; set; }
        /// <summary>
        /// 为0表示默认，1表示Transfer小票，其他待添加/修改
        /// </summary>
        public int ChnTicketCusSpace { get; set; } = 0;
        public string TicketPriceSymbol { get; set; } = "";
        public int ChnTicketSubTotalCusSpace { get; set; } = 7;
        /// <summary>
        /// 新的小票风格,2021版
        /// </summary>
        public bool TicketNew2017 { get; set; }
        public bool DoubleUnits { get; set; }
        public bool PrintTaxDetails { get; set; }
        /// <summary>
        /// 不允许打印 几条
        /// </summary>
        public bool TicketCantDemil { get; set; }
        public string 小票税率 { get; set; }
        /// <summary>
        /// 实现多套发票的前缀功能
        /// </summary>
        public string 多套发票前缀 { get; set; }
        public bool prnTicketUserCode { get; set; }
        public bool Imp3Units { get; set; }
        public bool 出票类型为调货单进价售价为空 { get; set; }
        public bool OrdersTicketDetailsNoIncTax { get; set; }

        /// <summary>
        /// A factory rather than an instance: nothing is obtained until a caller invokes the
        /// delegate, while fsql below holds an instance directly.
        /// </summary>
        public Func<IFreeSql> fsql_PUNTOServer { get; set; }
        public IFreeSql fsql { get; set; }
        public bool PrnTicketSplit { get; set; }
        public bool PrnTicketSplit2 { get; set; }
    }

    /// <summary>
    /// Mirrors the company-address fields of TicketOptions but has no initializers, so every field
    /// here starts null.
    /// </summary>
    public class OrderTitle
    {
        public string CompanyName { get; set; }
        public string CompanyName2 { get; set; }
        public string Adress { get; set; }
        public string PostalCode { get; set; }
        public string City { get; set; }
        public string Region { get; set; }
        public string TaxNo { get; set; }
        public string Phone { get; set; }
        public string Fax { get; set; }

    }
    public class OrderExportOption
    {
        /// <summary>
        /// No initializer, so Title is null until assigned.
        /// </summary>
        public OrderTitle Title { get; set; }
        public Enums.详单排序 详单排序 { get; set; } = Enums.详单排序.后两位条码;
        /// <summary>
        /// Declared nullable, so it starts as null rather than as the enum's zero value, which
        /// keeps "not chosen" distinct from every member.
        /// </summary>
        public Enums.箱包格式? 箱包格式 { get; set; }
        public bool 箱包显示小数 { get; set; }


        /// <summary>
        /// 商品名称截取方式
        /// </summary>
        public Enums.enum打印商品名称方式 商品名称截取方式 { get; set; } = Enums.enum打印商品名称方式.中西文;
        public string 税率信息 { get; set; }
        /// <summary>
        /// Defaults to true, unlike 箱包显示小数 and IsOrderPro, which default to false.
        /// </summary>
        public bool 打印税率信息 { get; set; } = true;
        public bool IsOrderPro { get; set; }
    }
}
