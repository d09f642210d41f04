namespace DORVOLIO.Model
{
    /// <summary>
    /// 菜单定义
    /// </summary>
    public class MenuDorvolio
    {
        /// <summary>
        /// 访问类型，如 Form
        /// </summary>
        public Enums.菜单类型 Type { get; set; } = Enums.菜单类型.Form;

        /// <summary>
        /// 名称
        /// </summary>
        public string? Name { get; set; }

        /// <summary>
        /// 具体表单标题
        /// </summary>
        public string? Title { get; set; }

        /// <summary>
        /// 排序
        /// </summary>
        public int Order { get; set; } = 0;
        /// <summary>
        /// 菜单执行事件
        /// </summary>
        public string? 菜单执行 { get; set; }
    }


}
