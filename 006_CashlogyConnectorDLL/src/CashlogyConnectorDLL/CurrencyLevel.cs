using System.Collections.Generic;

namespace CashlogyConnectorDLL
{
    /// <summary>
    /// The level of one denomination in the machine, as the alert grid shows it.
    /// </summary>
    public class CurrencyLevel
    {
        /// <summary>Face value in euros.</summary>
        public decimal 面值 { get; set; }
        public int 数量 { get; set; }
        public 命令.会计核查.货币数量状态 状态 { get; set; }
    }

    /// <summary>
    /// Result of 检查货币数量II: Code 0 when no denomination is low, 1 when some are (listed in CurrencyLevel),
    /// -1 when the machine could not be asked.
    /// </summary>
    public class 货币数量检查结果
    {
        public int Code { get; set; }
        public string Message { get; set; }
        public List<CurrencyLevel> CurrencyLevel { get; set; } = new List<CurrencyLevel>();
    }
}
