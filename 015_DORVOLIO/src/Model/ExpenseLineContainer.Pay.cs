using DORVOLIO.Models;

namespace  DORVOLIO.Model
{
    /// <summary>
    /// 付款操作时需要用到的参数
    /// </summary>
    public class Pay
    {
        /// <summary>
        /// 用于提供辅助量来付款数据初始值
        /// </summary>
        public class Pay_Information
        {
            /// <summary>
            /// Amounts are decimal, so currency sums add up without binary rounding.
            /// </summary>
            public decimal 单据金额 { get; set; }
            public decimal 应收 { get; set; }
            public decimal 实收 { get; set; }
            public decimal 找钱 { get; set; }
            public decimal 现金 { get; set; }
            public decimal 刷卡 { get; set; }
            public decimal 其他 { get; set; }
            public decimal 银行 { get; set; }
            /// <summary>
            /// bool fields default to false and decimal fields to 0, so every flag starts off and
            /// every amount starts at zero.
            /// </summary>
            public bool 存入欠款列表 { get; set; }

            /// <summary>
            /// 本单为非消费
            /// </summary>
            public bool 本单不付款 { get; set; }
            /// <summary>
            /// 是否使用客户的预付款抵扣
            /// </summary>
            public bool 使用客户预付款 { get; set; }
            /// <summary>
            /// 本单的付款方式
            /// </summary>
            public string 本单付款方式 { get; set; }
            /// <summary>
            /// 积分的时候是否不包含其他付款 
            /// </summary>

            public bool 积分不包含付款方式其他 { get; set; }
            /// <summary>
            /// 是否积分预存到预付款
            /// </summary>
            public bool 积分预付费到客户预付款 { get; set; }
            /// <summary>
            /// 退款是否到预付款
            /// </summary>
            public bool 退款到预付费 { get; set; }
            /// <summary>
            /// 是否打印代金卷
            /// </summary>
            public bool 打印代金券 { get; set; }
            /// <summary>
            /// 勾选发票
            /// </summary>
            public bool 勾选发票 { get; set; }
            /// <summary>
            /// 礼品单
            /// </summary>
            public bool 礼品单 { get; set; }
            /// <summary>
            /// 重打印礼品单
            /// </summary>
            public bool 重打礼品单 { get; set; }
            /// <summary>
            /// 重打印
            /// </summary>
            public bool 重打 { get; set; }
            /// <summary>
            /// 打印
            /// </summary>
            public bool 打印 { get; set; }
/// <summary>
/// 客户ID
/// </summary>

            public int 客户ID { get; set; }
/// <summary>
/// 客户名称
/// </summary>

            public string 客户 { get; set; }
/// <summary>
/// 本单交易ID
/// </summary>

            public string OrderID { get; set; }
/// <summary>
/// 退款到虚拟卡
/// </summary>

            public bool 退款到Cashtor { get; set; }

            /// <summary>
            /// This text may be null, while 刷卡号 defaults to 0 when it is not set.
            /// </summary>
            public string? 刷卡文本 { get; set; }
            public int 刷卡号 { get; set; }

        }

        /// <summary>
        /// 用于获取付款操作的最终结果
        /// </summary>
        public class Result
        {
            /// <summary>
            /// 根据本单付款方式操作
            /// 应用场景
            /// 
            /// 1.本单全部为欠款
            /// 2.部分为欠款，所以除了付款方式拆分记录外，还需要记录为金额，所以采用现金模式
            /// 
            /// </summary>
            public string 本单付款方式 { get; set; }
            /// <summary>
            /// Result repeats the amount fields of Pay_Information except 应收 and 实收. This lets the
            /// final split be read without the input object.
            /// </summary>
            public decimal 单据金额 { get; set; }
            public decimal 找钱 { get; set; }
            public decimal 现金 { get; set; }
            public decimal 刷卡 { get; set; }
            public decimal 其他 { get; set; }
            public decimal 银行 { get; set; }
        }
    }

}
