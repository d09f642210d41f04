namespace CashlogyConnectorDLL
{
    public partial class 命令
    {
        /// <summary>
        /// Commands that carry their parameters (back office with rights, maintenance).
        /// </summary>
        public class 参数命令
        {
            public const string 管理员后台 = 维护.管理员后台;
            public const string 保养机器 = 维护.保养机器;
        }

        /// <summary>
        /// Queries of the machine's money.
        /// </summary>
        public class 查询命令
        {
            public const string 全部类型货币总金额 = 会计核查.全部类型货币总金额;
        }
    }
}
