using System.Collections.Generic;

namespace DORVOLIO.Models
{
    /// <summary>
    /// 对象列表响应
    /// </summary>
    public class ObjectListResponse:BaseResponse
    {
        #region 响应结果特有字段
        /// <summary>
        /// 终端节点
        /// </summary>
        public string Endpoint { get; set; }
        /// <summary>
        /// 桶前缀
        /// </summary>
        public string Prefix { get; set; }
        /// <summary>
        /// 服务器限制每次响应列出对象的最大数量
        /// </summary>
        public string NextMarker { get; set; }
        /// <summary>
        /// 列表
        /// </summary>
        public List<OBSObj> datas { get; set; }
        #endregion
    }

    /// <summary>
    /// 对象
    /// </summary>
    public class OBSObj
    {

        /// <summary>
        /// 文件的大小（以字节为单位）
        /// </summary>
        public long Size { get; set; }
        /// <summary>
        /// 唯一标识
        /// </summary>
        public string ETag { get; set; }
        /// <summary>
        /// 名称
        /// </summary>
        public string Name { get; set; }
        /// <summary>
        /// 最终名称，当不为文件时，追加hash
        /// </summary>
        public string FinalName => Size == 0 ? Name : Name + "?" + ETag.ToString().Trim('"');


    }
}
