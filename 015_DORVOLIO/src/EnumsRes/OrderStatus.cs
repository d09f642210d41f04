namespace DORVOLIO.EnumsRes
{
    /// <summary>
    /// 餐台使用状态
    /// </summary>
    public enum OrderStatus
    {
        /// <summary>
        /// Unset values default to 结账中 (0); casting to or from the Dto OrderStatus mismatches
        /// members.
        /// </summary>
        服务中=1, 
        结账中=0
    }
}
