using System;

namespace CashlogyConnectorDLL
{
    /// <summary>
    /// Holds only the command texts. Nothing here opens a port or sends anything. Several constants
    /// share one text: 全部类型货币总数量3 and 全部类型货币总金额 are both "#GC#", 清空机器钱箱, 退钱到钱箱 and 取出所有钱币_纸币进入中转箱
    /// are all "#V#1#", 查看算账金额 and 查看加钱金额 are both "#Q#", and 结束算账 and 结束加钱 are both "#J#". The
    /// machine therefore cannot tell these pairs apart.
    /// </summary>
    public partial class 命令
    {

      

        /// <summary>
        /// 基本命令 初始化串口命令 #I#
        /// </summary> 
        public const string 初始化 = "#I#";
        /// <summary>
        /// 关闭程序 必须在结束前调用此命令 #E#
        /// </summary> 
        public const string 断开机器 = "#E#";
        /// <summary>
        /// 打开ES机器后台界面命令 #G#
        /// </summary>
        public const string 打开后台 = "#G#";

        /// <summary>
        /// 算账
        /// </summary>
        public class 算账
        {
            /// <summary>
            /// 开始算账
            /// #B# 
            /// </summary>
            public const string 开始算账 = "#B#";
            /// <summary>
            /// 查看算账情况
            /// #Q# 
            /// </summary>
            public const string 查看算账金额 = "#Q#";
            /// <summary>
            /// 结束算账
            /// #J# 
            /// </summary>
            public const string 结束算账 = "#J#";
            /// <summary>
            /// 资金转移找零 示例：#P#2000#0#0#0# 从钱箱中找回2000给顾客
            /// #P#amount#0#0#0#
            /// </summary>
            public const string 找钱命令 = "#P#";
            /// <summary>
            /// 交班结算
            /// #F# 
            /// </summary>
            public const string 交班结算 = "#F#";

            #region  有参数

            /// <summary>
            /// 找钱
            /// </summary>
            /// <param name="value">转换的金额</param>
            /// <returns> #P#" + value + "#0#0#0#</returns>
            public static string 找钱(int value) { return string.Format("{0}{1}#0#0#0#", 找钱命令, value); }
            /// <summary>
            /// 开始收费
            /// </summary>
            /// <param name="操作员">操作员</param>
            /// <param name="caja编号">caja编号</param>
            /// <param name="金额">收费金额</param>
            /// <param name="显示在屏幕">是否显示在屏幕</param>
            /// <param name="X坐标">X坐标</param>
            /// <param name="Y坐标">Y坐标</param>
            /// <param name="显示ACEPTAR按钮">是否显示ACEPTAR按钮</param>
            /// <param name="手工附加金额">是否手工附加金额</param>
            /// <param name="手工附加找钱">是否手工附加找钱</param>
            /// <param name="显示模拟操作面板">是否显示模拟操作面板</param>
            public static string 收钱(string 操作员, string caja编号, int 金额 = 1000,
                       bool 显示在屏幕 = true, int X坐标 = 0, int Y坐标 = 0,
                        bool 显示ACEPTAR按钮 = true, bool 手工附加金额 = false,
                        bool 手工附加找钱 = false, bool 显示模拟操作面板 = false)
            {
                // Fields are joined by '#' in a fixed order, so reordering arguments changes what
                // the machine receives. Booleans are written as 1 or 0, and the tenth slot is
                // always 0 between 手工附加找钱 and 显示模拟操作面板. With the defaults, operator "op" and caja
                // "1" give "#C#op#1#1000#1#0#0#1#0#0#0#0#". No parameter is escaped, so an 操作员 or
                // caja编号 containing '#' adds extra fields.
                return string.Format("#C#{0}#{1}#{2}#{3}#{4}#{5}#{6}#{7}#{8}#0#{9}#", 操作员, caja编号, 金额, 显示在屏幕 ? 1 : 0, X坐标, Y坐标, 显示ACEPTAR按钮 ? 1 : 0, 手工附加金额 ? 1 : 0, 手工附加找钱 ? 1 : 0, 显示模拟操作面板 ? 1 : 0);
            }
            #endregion
        }

        /// <summary>
        /// 换钱命令
        /// </summary>
        public class 换钱
        {
            /// <summary>
            /// 投钱 #A#
            /// </summary>
            public const string 加钱 = "#A#";
            /// <summary>
            /// 换钱开始 #A#2#
            /// </summary>
            public const string 开始加钱 = "#A#2#";
            /// <summary>
            /// 机器信息改成命令用返回信息查看且带返回#Q#
            /// </summary>
            public const string 查看加钱金额 = "#Q#";
            /// <summary>
            /// 结束换钱#J#
            /// </summary>
            public const string 结束加钱 = "#J#";
            /// <summary>
            /// 将全部纸币退还 #R#0#
            /// 将全部纸币退还（外部Hoppers设备） #R#1# 
            /// </summary>
            public const string 取钱回款 = "#R#";

            /// <summary>
            /// 清空机器钱箱的货币 #V#1#
            /// </summary>
            public const string 清空机器钱箱 = "#V#1#";
            /// <summary>
            /// 退钱到钱箱 #V#1#
            /// </summary>
            public const string 退钱到钱箱 = "#V#1#";

            /// <summary>
            /// 将纸币中转箱中的货币退还
            /// 将纸币中转箱中的货币退还 #S#
            /// 将纸币中转箱中的货币退还(不用弹出机器界面) #S#2#
            /// </summary>
            public static string 取走纸币中转箱(bool 不弹屏幕 = false) { return "#S#" + (不弹屏幕 ? "2#" : ""); }

            #region  /有参数 
            /// <summary>
            /// 换零钱 下次出钱会找放入的面额零钱
            /// 换零钱 #H#20#
            /// </summary>
            public static string 换零钱(int value = 20) { return string.Format("#H#{0}#", value); }
            /// <summary>
            /// 取钱-多面额 取钱-弹出机器显示界面
            /// #U#;500:1,1000:1#0#1#0#
            /// #U#;50:1,100:1#0#1#0#
            /// </summary>
            /// <param name="valuestr">格式例如 ("500:1,1000:1") 面额:数量,面额:数量 </param>
            public static string 取钱_多面额(string valuestr = "500:1,1000:1") { return "#U#;" + valuestr + "#0#1#0#"; }
            /// <summary>
            /// 取钱
            /// 取钱 -弹出机器显示界面
            /// #P#50#
            /// </summary>
            public static string 取钱_显示界面(int value = 20) { return string.Format("#P#{0}#", value); }
            #endregion
        }
        /// <summary>
        /// 会计核查
        /// </summary>
        public class 会计核查
        {
            /// <summary>
            ///  机器各货币状态-这个是ES机器的后台界面
            /// </summary>
            public const string 机器各货币状态_后台界面 = "#D#a#";
            /// <summary>
            /// 总现金(不包含贷币)的数量和总金额
            /// </summary>
            public const string 总现金 = "#T#";
            /// <summary>
            /// 全部类型货币总数量
            /// </summary>
            public const string 全部类型货币总数量 = "#Y#";
            /// <summary>
            /// 全部类型货币总数量2
            /// </summary>
            public const string 全部类型货币总数量2 = "#X#";
            /// <summary>
            /// 全部类型货币总数量3
            /// </summary>
            public const string 全部类型货币总数量3 = "#GC#";
            /// <summary>
            /// 全部类型货币总金额
            /// </summary>
            public const string 全部类型货币总金额 = "#GC#";
            /// <summary>
            /// 绝对统计
            /// </summary>
            public const string 绝对统计 = "#M#";
            /// <summary>
            /// 相对统计
            /// </summary>
            public const string 相对统计 = "#N#";

            #region 有参数
            /// <summary>
            /// 某类型货币总数量
            /// </summary>
            public string 某货币总数量(int centimos = 50) { return string.Format("#X#{0}#", centimos); }
        
            #endregion

            /// <summary>
            /// These numbers are compared as values, so each member must keep its exact number.
            /// Vacío and CasiVacio are in the 11–12 group, and Lleno and CasiLleno are in the 21–22
            /// group.
            /// </summary>
            public enum 货币数量状态
            {
                /// <summary>
                /// Zero is also the default of this enum, so an unset value reads as 正常OK.
                /// </summary>
                正常OK = 0,
                空了Vacío = 11,
                几乎空了CasiVacio = 12,
                满了Lleno = 21,
                几乎满了CasiLleno = 22,
            }
        }
        /// <summary>
        /// 日志
        /// </summary>
        public class 日志
        {
            /// <summary>
            /// 全部日志 #L#
            /// </summary>
            public const string 全部日志 = "#L#";
            /// <summary>
            /// 交易日志 #L#1#
            /// </summary>
            public const string 交易日志 = "#L#1#";
            /// <summary>
            /// 通讯日志 #L#2#
            /// </summary>
            public const string 通讯日志 = "#L#2#";
            /// <summary>
            /// 错误日志  #L#3#
            /// </summary>
            public const string 错误日志 = "#L#3#";
            /// <summary>
            /// 显示错误 #?#
            /// </summary>
            public const string 显示错误 = "#?#";
            /// <summary>
            /// 显示错误一分钟内错误  命令:#?#SHOW#
            /// </summary>
            public const string 显示错误一分钟内错误 = "#?#SHOW#";
            /// <summary>
            /// 显示错误全部错误  命令:#?#SHOW#
            /// </summary>
            public const string 显示错误全部错误 = "#?#SHOW#";
        }
        /// <summary>
        /// 维护
        /// </summary>
        public class 维护
        {

            /// <summary>
            /// 机器后台 #G#
            /// </summary>
            public const string 机器后台 = "#G#";
            /// <summary>
            /// 员工后台 #G#0#0#0#0#0#0#1#
            /// </summary>
            public const string 员工后台 = "#G#0#0#0#0#0#0#1#";
            /// <summary>
            /// 取出所有钱币 纸币进入中转箱 #V#1#
            /// </summary>
            public const string 取出所有钱币_纸币进入中转箱 = "#V#1#";
            /// <summary>
            /// 管理员后台 #G#1#1#1#1#1#1#1#1#1#1#1#1#1#1#
            /// </summary>
            public const string 管理员后台 = "#G#1#1#1#1#1#1#1#1#1#1#1#1#1#1#";
            /// <summary>
            /// 硬币逻辑清零 #K#1#
            /// </summary>
            public const string 硬币逻辑清零 = "#K#1#";
            /// <summary>
            /// 取消操作 #!#
            /// </summary>
            public const string 取消操作 = "#!#";
            /// <summary>
            /// 复位机器 #Z#
            /// </summary>
            public const string 复位机器 = "#Z#";
            /// <summary>
            /// 序列号 #GV#General#
            /// </summary>
            public const string 序列号 = "#GV#General#";
            /// <summary>
            /// 全部序列号 #GV#All#
            /// </summary>
            public const string 全部序列号 = "#GV#All#";

            /// <summary>
            /// 清空机器
            /// #V#
            /// </summary>
            public const string 清空机器 = "#V#";

            /// <summary>
            /// 保养机器
            /// #O#a#
            /// </summary>
            public const string 保养机器 = "#O#a#";


            /// <summary>
            /// 每天查询保养状态 判断当前机器当前是否有保养提示
            /// </summary>
            public const string 每天查询保养状态 = "#W#0#";
        }
    }
}
