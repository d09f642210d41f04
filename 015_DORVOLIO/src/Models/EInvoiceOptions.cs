/*
 * Holds invoice-related settings whose defaults come from property initializers, plus an IFreeSql
 * handle that stays null until assigned.
 */
using System;
using FreeSql;

namespace DORVOLIO.Models
{
    public class EInvoiceOptions
    {
        public IFreeSql fsql { get; set; }
        public string CompanyName { get; set; }

        public string TaxNo { get; set; }

        public bool Use3SerialFacturaID { get; set; }
        /// <summary>
        /// 自动开通
        /// </summary>
        public bool F3_default_albaran { get; set; }
        /// <summary>
        /// 如果用Visa支付自动开通
        /// </summary>
        public bool F3_VISA_default_albaran { get; set; }

        public bool minTotal2Invoice { get; set; }
        /// <summary>
        /// 最小2发票10欧
        /// </summary>
        public Decimal minTotal2InvoiceValue { get; set; } = 10;
        /// <summary>
        /// 开发票比例
        /// </summary>
        public int INVOICE_PERCENT { get; set; } = 100;
        /// <summary>
        /// 带入其他代码
        /// </summary>
        public bool TaxTypeToAllType { get; set; }
        /// <summary>
        /// A plain int defaulting to 2, whereas OrdersOptions.DefaultTaxType is an enum; no
        /// conversion between them happens here.
        /// </summary>
        public int DefaultTaxType { get; set; } = 2;

        /// <summary>
        /// 信用卡无代金券
        /// 允许第二方联
        /// </summary>
        public bool OnExpVISA { get; set; }

        /// <summary>
        /// 付款
        /// </summary>
        public string paid_txt { get; set; } = "Pagado";


        /// <summary>
        /// 开发票 横着打印明细
        /// </summary>
        public bool CheckBoxTaxDetailsAlb { get; set; } = true;

        /// <summary>
        /// Only this and CheckBoxTaxDetailsAlb default to true; every other bool in this class
        /// starts false.
        /// </summary>
        public bool OrderReturnToXX2 { get; set; } = true;

        public int MainSaleDiamelBits { get; set; } = 2;
        public bool ManualActivateFacturaID3 { get; set; }

        public string Sys_Default_Currency { get; set; } = "Euros";


        public bool FacturaNoStock { get; set; }

        /// <summary>
        /// 02.28：要表达的意思是 退单变还款单(变欠款项)
        /// </summary>

        public bool ReturnToXX退至欠款单据 { get; set; }
    }
}
