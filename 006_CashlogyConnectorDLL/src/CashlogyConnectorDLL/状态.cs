namespace CashlogyConnectorDLL
{
    /// <summary>
    /// 货币兑换处理状态
    /// </summary>
    public enum 状态 : int
    {
        /// <summary>
        /// 正常
        /// </summary>
        正常 = 0
        ,
        /// <summary>
        /// 正常返回信息
        /// </summary>
        正常返回信息
        ,
        /// <summary>
        /// 错误_取消操作
        /// </summary>
        错误_取消操作
        ,
        /// <summary>
        /// 错误_一般或退款
        /// </summary>
        错误_一般或退款
        ,
        /// <summary>
        /// 错误_指令有问题
        /// </summary>
        错误_指令有问题
        ,
        /// <summary>
        /// 错误_系统忙
        /// </summary>
        错误_系统忙
        ,
        /// <summary>
        /// 错误_非法操作
        /// </summary>
        错误_非法操作
        ,
        /// <summary>
        /// 严重错误
        /// </summary>
        严重错误
        ,
        /// <summary>
        /// 成功: the same code as 正常 ("0").
        /// </summary>
        成功 = 正常
    }

}
