/*
 * Holds a FreeSql handle, a tax-style default and lock, customer and remark defaults, the current
 * user and an optional bill date, all as settable properties.
 */
using static DORVOLIO.Model.Pay;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services.Models.WinForm;
using System;
using FreeSql;

namespace DORVOLIO.Models
{
    /// <summary>
    /// 业务处理
    /// </summary>
    public class OrdersOptions
    {
        public IFreeSql fsql { get; set; }
        /// <summary>
        /// 是否锁定计税方式税点
        /// </summary>
        public bool LockTaxStyle { get; set; }
        /// <summary>
        /// 计算税额默认?
        /// </summary>
        public Enums.计税方式_销售经营历程 DefaultTaxType { get; set; } = Enums.计税方式_销售经营历程.含税;
        /// <summary>
        /// 显示所有订单时带入其他类别
        /// </summary>
        public bool TaxTypeToAllType { get; set; }
        public bool OrderCheckStockInDefaultAlmacen { get; set; }

        public bool OrderSaveTime { get; set; } = true;
        /// <summary>
        /// Defaults to 1 rather than 0.
        /// </summary>
        public int CustomerID { get; set; } = 1;

        public string PCNameAndUid { get; set; }
        /// <summary>
        /// 备注/桌号
        /// </summary>
        public string Remark1 { get; set; } = "";
        public string Remark2 { get; set; } = "生成网络订单号";
        /// <summary>
        /// 当前订单类型
        /// </summary>
        public string OrderOnlineTxt { get; set; } = "";

        /// <summary>
        /// No initializer, so 当前用户 is null until assigned.
        /// </summary>
        public ConfigLite 当前用户 { get; set; }
        /// <summary>
        /// Nullable and explicitly null, so "no date given" stays distinct from DateTime.MinValue.
        /// </summary>
        public DateTime? 账单日期 { get; set; } = null;

        public int DefaultSeriel { get; set; }

        /// <summary>
        /// Defaults to 40, unlike the 100 of EInvoiceOptions.INVOICE_PERCENT.
        /// </summary>
        public int INVOICE_PERCENT { get; set; } = 40;



    }
}
