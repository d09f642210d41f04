namespace App.Services
{
    /// <summary>
    /// Which typed list 数据连接.查询 makes of the rows.
    /// </summary>
    public enum 指定格式
    {
        商品表, 客户表, 日报表, 月报表, 销售排行, 代金券, 销售表, 销售详表, 销售表合计, 单据票脚, 状态, 类别, 商品图片表,
    }
}
