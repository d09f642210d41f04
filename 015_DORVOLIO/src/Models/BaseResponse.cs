namespace DORVOLIO.Models
{
    /// <summary>
    /// 通用响应
    /// </summary>
    public class BaseResponse
    {
        /// <summary>
        /// 是否成功
        /// </summary>
        public bool Success { get; set; }
        /// <summary>
        /// 状态码
        /// </summary>
        public int code { get; set; }
        /// <summary>
        /// 消息
        /// </summary>
        public string message { get; set; }
        /// <summary>
        /// 唯一标识
        /// </summary>
        public string ETag { get; set; }
        /// <summary>
        /// 附加数据
        /// </summary>
        public object Tag { get; set; }
    }
}
