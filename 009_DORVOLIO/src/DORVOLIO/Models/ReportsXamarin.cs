using System;

namespace DORVOLIO.Models
{
    /// <summary>
    /// A row of the daily report (日报表).
    /// </summary>
    public class ReportsDayXamarin
    {
        public string 客户名称 { get; set; }
        public string 电话 { get; set; }
        public double 金额 { get; set; }
        public DateTime 日期 { get; set; }
    }

    /// <summary>
    /// A row of the monthly or yearly report (月报表).
    /// </summary>
    public class ReportsMounthXamarin
    {
        public double 营业额 { get; set; }
        public double 已收 { get; set; }
        public double 未收 { get; set; }
        public double 现金 { get; set; }
        public double VISA { get; set; }
        public double 其他 { get; set; }
        public double 汇款 { get; set; }
        public string 日期 { get; set; }
    }

    /// <summary>
    /// A row of the top sales (销售排行).
    /// </summary>
    public class ReportTopSaleXamarin
    {
        public double 销售量 { get; set; }
        public string 商品 { get; set; }
        public double 金额 { get; set; }
    }

    /// <summary>
    /// A voucher row (代金券).
    /// </summary>
    public class Reports代金券Xamarin
    {
        public double 金额 { get; set; }
        public DateTime 日期 { get; set; }
    }

    /// <summary>
    /// An order header row (销售表).
    /// </summary>
    public class OrderXamarin
    {
        public int OrderID { get; set; }
        public DateTime 日期 { get; set; }
        public string 客户ID { get; set; }
        public string 客户名称 { get; set; }
        public string 电话 { get; set; }
        public string 地址 { get; set; }
        public string 税号 { get; set; }
        public double 消费合计 { get; set; }
        public string 价格方式 { get; set; }
        public string VIP卡号 { get; set; }
        public DateTime 最后消费日期 { get; set; }
        public string FacturaID { get; set; }
        public string AlbaranID { get; set; }
        public string 状态 { get; set; }
        public double 合计 { get; set; }
        public double 已收 { get; set; }
        public double 未收 { get; set; }
        public string 备注 { get; set; }
        public string 开单机器 { get; set; }
        public string 销售员ID { get; set; }
        public string 销售员 { get; set; }
        public string UKEY { get; set; }
    }

    /// <summary>
    /// Totals of the sales (销售表合计).
    /// </summary>
    public class OrderTotal
    {
        public double 合计 { get; set; }
        public double 已收 { get; set; }
        public double 未收 { get; set; }
    }

    /// <summary>
    /// Totals of a ticket footer (单据票脚).
    /// </summary>
    public class OrderFoots
    {
        public double 合计 { get; set; }
        public float 包数量 { get; set; }
        public float 数量 { get; set; }
    }

    /// <summary>
    /// An order line with its product (销售详表).
    /// </summary>
    public class OrderDetailsXamarin
    {
        public int ID { get; set; }
        public int OrderID { get; set; }
        public string 条码 { get; set; }
        public string 编号 { get; set; }
        public string 商品ID { get; set; }
        public string 商品 { get; set; }
        public double 价格 { get; set; }
        public double 价格1 { get; set; }
        public double 价格2 { get; set; }
        public double 价格3 { get; set; }
        public double 价格4 { get; set; }
        public double 价格5 { get; set; }
        public int 折扣 { get; set; }
        public double Tax { get; set; }
        public float 库存 { get; set; }
        public int QuantityPerUnit { get; set; }
        public int QuantityPerUnit2nd { get; set; }
        public float 数量 { get; set; }
        public string 图片 { get; set; }
        public DateTime 日期 { get; set; }
        public string 备注 { get; set; }
        public bool 可编辑 { get; set; }
        public int CategoryID { get; set; }
        public int MarketingNO { get; set; }
        public byte[] Image { get; set; }
    }
}
