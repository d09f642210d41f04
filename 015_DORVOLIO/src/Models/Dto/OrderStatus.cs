namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// Shares its name with DORVOLIO.EnumsRes.OrderStatus; qualify the namespace when both are
    /// imported.
    /// </summary>
    public enum OrderStatus
    {
        /// <summary>
        /// 进行中的订单
        /// </summary>
        服务中 =0,
        /// <summary>
        /// 完成的订单
        /// </summary>
        已结账=1,
        /// <summary>
        /// 结账中
        /// </summary>
        结账中 = 2,
        /// <summary>
        /// 订单取消
        /// </summary>
        注销 = 3,
    }
}
