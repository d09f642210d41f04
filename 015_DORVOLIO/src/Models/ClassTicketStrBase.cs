/*
 * Supplies the fixed texts used for ticket output and forms: Spanish labels for ticket lines,
 * payments and vouchers, a block of empty FROM_ slots, and Chinese FROM_ texts for reports and
 * order prompts. All members are public fields with initializers, so a new instance is fully
 * populated. Any text can be overwritten on a single instance without affecting others.
 */
namespace DORVOLIO.Models
{
    /// <summary>
    /// Every member except ver and finalDbVer is a string.
    /// </summary>
    public class ClassTicketStrBase
    {
        public string pay4cash_txt = "Entregado";

        public string pay4card_txt = "Visa";

        public string pay4others_txt = "Pagar por Vale";

        public string vale_txt = "Transferir a Vale";

        public string pay4banco_txt = "Prepago";    //Transferencia 转账

        public string change_txt = "Cambio";

        public string date_txt = "Fecha";

        public string menber_number_txt = "Fac.Simpli.No.";

        public string InvoiceID_txt = "Fac.Simpli.";

        public string VoucherID_txt = "Num.Vale";

        public string Total_ticket_txt = "Total";

        public string Base_txt = "Base";

        public string Tax_txt = "IVA Impuesto";

        public string Att_txt = "REQ";

        public string CustomerID_txt = "Tel";

        /// <summary>
        /// A single space rather than an empty string, so anything joined with it still gets a
        /// separating blank.
        /// </summary>
        public string TicketIvaInclu_txt = " ";

        /// <summary>
        /// The leading and trailing blanks here, and in QtyTotal_str, DTO_txt and REM_txt, are part
        /// of the value. Trimming or retyping them changes the printed width of the label and where
        /// the following text lands.
        /// </summary>
        public string bultosTotal_txt = " Bultos Total:  ";

        public string Pendiente_txt = "Pendiente";

        public string client_txt = "Cliente:";

        public string TaxNo_txt = "CIF. ";

        public string QtyTotal_str = "Cant.Total:      ";

        /// <summary>
        /// This header puts Descripcion at column 11: "Can." (4), a space, "Pre." (4) and two
        /// spaces. DescribcionGift_txt replaces "Pre." with blanks ("Can." plus seven spaces = 11),
        /// so both headers start Descripcion at the same column.
        /// </summary>
        public string Describcion = "Can. Pre.  Descripcion";

        public string itemSum = "Suma";

        public string itemS = "ARTICLE(S) ";

        public string DTO_txt = "DTO       ";

        public string REM_txt = "REM.   ";

        public string TransVoucherID_txt = "Trans a nuevo vale";

        /// <summary>
        /// The dash runs here and in Voucher1_txt are printed exactly as written, so their length
        /// sets the width of the divider.
        /// </summary>
        public string duplicate_txt = "---------duplicado-------";

        public string Account_txt = "  Cuenta:";   //cuenta 账户

        public string LocalAccount_txt = "  Local Puntos:";

        public string VIPServeroffline_txt = "  VIP Server offline";

        public string AccountPoint_txt = "  Puntos:";

        /// <summary>
        /// NO_Voucher_txt and NO_VoucherV_txt are identical except for their last character, d
        /// versus V.
        /// </summary>
        public string NO_Voucher_txt = "No.serial de Vale:d"; //cod.vale 代金券编号

        public string NO_VoucherV_txt = "No.serial de Vale:V"; //cod.vale 代金券编号

        public string Voucher_txt = "Vale: ";    //代金券

        public string Voucher1_txt = "-------------Sello o Firma-----------";//签名盖章

        /// <summary>
        /// Starts with two spaces and ends with one, so whatever is appended after it stays
        /// separated.
        /// </summary>
        public string TrasToOtherShop_txt = "  *** TICKET de trans a ";

        public string NO_client_txt = "No de Cliente:";

        public string DescribcionGift_txt = "Can.       Descripcion";

        public string Copy_txt = "Copia ";

        public string TicketGift_txt = "-- Ticket de regalo --";

        public string VoucherDto_txt = "        DTO:  ";

        public string TicketVoucherDto_txt = "-- Ticket de VALE/DTO --";

        public string TicketVoucher_txt = "-- Ticket de VALE --";

        /// <summary>
        /// Like Account_txt, LocalAccount_txt and AccountPoint_txt, this starts with two spaces,
        /// which indents it on the line.
        /// </summary>
        public string prn_txt = "  IMP.:";

        public string Tel_txt = "Tel";

        public string Fax_txt = "Fax";

        public string paid_txt = "Pagado:  ";

        public string cash_txt = "Efectivo";

        public string Unused_vouchers = "Vales no utilizados";

        public string Unpaid = "no pagago";

        public string Repayment = "reembolso";

        /// <summary>
        /// NoFrom begins and ends with blanks, and NoTo does too, so values placed next to them do
        /// not run into the words.
        /// </summary>
        public string NoFrom = "  Numero de Factura desde ";

        public string NoTo = " hasta ";

        /// <summary>
        /// From here through FROM_Stock every text starts empty, so nothing appears for these until
        /// they are assigned. The FROM_ texts from FROM_Date onward carry Chinese defaults.
        /// </summary>
        public string FROM_UserCode = "";

        public string FROM_BarCode = "";

        public string FROM_ProductName = "";

        public string FROM_PricePurchase = "";

        public string FROM_UnitPrice = "";

        public string FROM_QuantityPerUnit2nd = "";    //uds2

        public string FROM_QuantityPerUnit = "";

        public string FROM_Quantity = "";

        public string FROM_UnitPrice2 = "";

        public string FROM_Dto = "";
        public string FROM_Remark = "";

        public string FROM_UnitPrice3 = ""; //Venta 3

        public string FROM_UnitPrice4 = ""; //Venta 4

        public string FROM_tax = "";

        public string FROM_CategoriaID = "";

        public string FROM_SuppelierID = "";

        public string FROM_ProductName2 = "";

        public string FROM_Categoria2 = "";

        public string FROM_help = "";

        public string FROM_Supplier = "";

        public string FROM_Categoria = "";

        public string FROM_config = "";

        public string FROM_Paste = "";

        public string FROM_EditDate = "";

        public string FROM_ExipDate = "";

        public string FROM_DtoStartDate = "";

        public string FROM_DtoExipDate = "";

        public string FROM_Box = "";

        public string FROM_Package = "";

        public string FROM_HistoryPrice = "";

        public string FROM_StorageLocation = "";

        public string FROM_Stock = "";


        public string FROM_Date = "日期";

        public string FROM_tableAndTel = "桌号/电话";

        public string FROM_Invoice = "发票";

        public string FROM_Ticket = "订单";

        public string FROM_MaxAmount = "最高金额";

        public string FROM_Subtotal = "小计";

        public string FROM_Status = "状态";

        public string FROM_PayMode = "付款方式";

        public string FROM_PeopleNumbers = "人数";

        public string FROM_Employee = "店员";

        public string FROM_Amount = "金额";

        public string FROM_Cash = "现金";

        public string FROM_Visa = "刷卡";

        public string FROM_Other = "其他";

        public string FROM_Total = "合计";



        public string FROM_FormOrder0 = "你确定要取消这张单据吗?";

        public string FROM_FormOrder1 = "请输入台号";

        public string FROM_FormOrder2 = "请输入折扣:";

        public string FROM_FormOrder3 = "折扣不能大于";

        public string FROM_FormOrder4 = "请输入人数:";

        public string FROM_FormOrder5 = "打印第二语言小票吗";

        /// <summary>
        /// Holds the same default text as FROM_FormOrder1 but is a separate field, so changing one
        /// leaves the other unchanged.
        /// </summary>
        public string FROM_FormOrder6 = "请输入台号";

        public string FROM_FormOrderAmountMoreBig = "单价/进货价金额过大！请检查是否把条码数字扫描/输入到商品资料或者数量。";

        public string FROM_FormProductsDisStart = "设置折扣开始日期吗? (加几天)";

        public string FROM_FormProductsDisExip = "设置折扣结束日期吗? (加几天)";

        public string FROM_Sales_Amount = "销售额";

        public string FROM_Unused_vouchers = "未用完代金券";

        public string FROM_Unpaid = "未付款";

        public string FROM_Repayment = "还款";


        public string FROM_Print = "打印[F12]";

        public string FROM_MonthlyReport = "月报表";

        public string FROM_Inquire = "查询";

        public string FROM_MonthlyTotal = "月Total";

        public string FROM_SplitTotal = "[其他]分开统计";

        public string FROM_InvoiceDetail = "发票IVA详单";

        public string FROM_NumberRange = "票号范围";

        public string FROM_OrderQty = "单据数量";

        public string FROM_PrnTaxTotal = "打印IVA统计";

        public string FROM_DG = "折扣组";

        public string FROM_EDG = "销售员折扣组";

        public string Address_txt = "Direccion";

        /// <summary>
        /// ver and finalDbVer are the only numeric fields, initialized to -1 and 9. Nothing in this
        /// class compares or updates them.
        /// </summary>
        public int ver = -1;

        public int finalDbVer = 9;

    }
}
