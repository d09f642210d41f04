/*
 * Defines the program's shared constants as enums nested inside one class, plus a language list
 * and two static integer arrays. There are no methods. Other code uses these enums by name and by
 * numeric value. Most enums number their members by position, so inserting a member renumbers
 * every member after it. Some enums set explicit numbers or aliases instead, and several groups
 * share member names but not numbers. Where a member has a Description attribute, it carries a
 * display label or text separate from the identifier.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;

namespace DORVOLIO
{
    /// <summary>
    /// Container for the nested types and shared values; it is not static, so only the language
    /// list needs an instance, while the arrays and every nested enum and class are reached through
    /// the type name.
    /// </summary>
    public class Enums
    {
        /// <summary>
        /// Per-instance table of supported languages, each inner list holding a short code at index
        /// 0 and the language's own display name at index 1; every new Enums gets its own copy, and
        /// the capacity of 2 matches those two entries.
        /// </summary>
        public List<List<string>> 语言列表_ColLanguages = new List<List<string>> {
    new List<string>(2) { "zh" , "中文"},
    new List<string>(2) { "en", "English" },
    new List<string>(2) { "es", "Español" }
};

        /// <summary>
        /// Shared, writable day counts in ascending order after the leading -1; entries 1 to 6
        /// carry the same day numbers that appear in the names of 付款天数WMS, so index i here lines up
        /// with member i-1 there (index 1 = 7, D7 = 0).
        /// </summary>
        public static int[] 付款天数 = new int[] { -1, 7, 30, 60, 90, 180, 365 };

        /// <summary>
        /// Ascending result-count steps; being static and mutable, an element assigned anywhere is
        /// seen by every reader of the array.
        /// </summary>
        public static int[] 查询结果 = new int[] { 10, 50, 100, 1000, 5000, 10000 };

        /// <summary>
        /// Member values run 0 to 3 in declaration order.
        /// </summary>
        public enum 菜单类型
        {
            Form,
            Function,
            Page,
            MenuItem
        }

        /// <summary>
        /// Same names and order as 菜单类型, so the numbers match (Form = 0 … MenuItem = 3), but the
        /// two are distinct types and need a cast or name lookup to convert.
        /// </summary>
        public enum 菜单类型2
        {
            Form,
            Function,
            Page,
            MenuItem
        }

        /// <summary>
        /// Menu entry record whose Type uses 菜单类型2; a new instance starts as a Form with Order 0
        /// and null strings until they are set.
        /// </summary>
        public class MenuDorvolio2
        {
            public string Name { get; set; }

            public string Title { get; set; }

            public 菜单类型2 Type { get; set; } = 菜单类型2.Form;
            public int Order { get; set; } = 0;
            public string 菜单执行 { get; set; }

        }

        /// <summary>
        /// none is 0 and thus the value of an unassigned field of this type.
        /// </summary>
        public enum ConnectionFactory
        {
            none,
            yun,
            zakuii,
            zakuiii,
            sqlserver,
        }

        /// <summary>
        /// Positional numbering: 正常 = 0 through 未审核 = 5.
        /// </summary>
        public enum EnumOfficeDocStatus
        {
            正常,
            锁定,
            只读,
            隐藏,
            审核,
            未审核
        }

        /// <summary>
        /// Positional numbering from 0 to 13 (OneTime); stored numbers stay valid only if new
        /// members are added at the end.
        /// </summary>
        public enum EnumsTokenType
        {
            登录POS,
            登录POS_管理员,
            登录后台,
            登录后台_超级管理员,
            登录后台_管理员,
            登录后台_操作员,
            登录后台_财务,
            登录后台_客服,
            登录后台_技术,
            登录后台_仓库,
            登录后台_配送,
            远程查账,
            远程管理,
            OneTime,
        }

        public enum Excel导入导出方式
        {
            OLEDB,
            NPOI,
            EPPlus,
            MagicodesIE
        }

        public enum PageBarMode
        {
            Top,
            Down,
            Down2,
            DownTools
        }

        /// <summary>
        /// Labels share names with several status enums below but have their own positional
        /// numbers; for example 已结账 is 5 here and 0 in 销售单状态.
        /// </summary>
        public enum ToStringMapEnum
        {
            全部,
            待收货,
            已收货,
            运输中,
            服务中,
            已结账,
            锁定中,
            已接收,
            发送成功
        }

        /// <summary>
        /// Numbering starts at 100 and continues by position, so web授权 = 101 and 单据有限编辑转大票 = 110;
        /// the explicit 111 and 112 on the last two follow on without a gap, so values run 100–112
        /// contiguously.
        /// </summary>
        public enum 付费功能
        {
            广告副屏 = 100,
            web授权,
            停车票,
            订单分批发货,
            单一商品多条码,
            高级销售员提成,
            价格对比,
            使用优惠券,
            多发票序列,
            单据多次编辑查询,
            单据有限编辑转大票,
            云文件图片存储占位 = 111,
            价格批量更新 = 112
        }

        public enum EnumTicketType
        {
            一般格式,
            成品条码管理,
            合并同名同单价商品,
            合并同名商品,
            数量合计数量为包数
        }
        /// <summary>
        /// 无授权 is pinned to 0 and the rest follow (单据 = 1 … 超级用户 = 5), whereas 销售表权限 lists the same
        /// names with 无授权 last (5) and 单据 first (0); convert between them by name, never by casting
        /// the number.
        /// </summary>
        public enum EnumsSalesRecord
        {
            无授权 = 0,
            单据,
            佣金,
            支票,
            审核,
            超级用户,
        }
        /// <summary>
        /// Same layout as EnumsFeePaymentRecord: 无授权 = 0, then 生产部 = 1 through 超级用户 = 5; 生产表权限
        /// holds these names at different positions.
        /// </summary>
        public enum EnumsProductionRecord
        {
            无授权 = 0,
            生产部,
            订单,
            销售部,
            审核,
            超级用户,
        }
        public enum EnumsFeePaymentRecord
        {
            无授权 = 0,
            生产部,
            订单,
            销售部,
            审核,
            超级用户,
        }
        /// <summary>
        /// Top-level report menu groups, numbered 0 (进货) to 9 (排错); the sub-menu enums below are
        /// separate types, not nested under these values.
        /// </summary>
        public enum FormReportAdvanceMenuItem
        {
            进货,
            销售,
            客户,
            商品,
            报表,
            分店,
            APP,
            其他,
            Office,
            排错,
        }
        public enum FormReportAdvanceSubMenuItemAPP
        {
            会员,
            优惠券,
            已领取优惠券,
            客户浏览历史,
            客户收藏夹,
        }
        public enum FormReportAdvanceSubMenuItemOffice
        {
            销售登记表,
            销售登记表II,
            日常工作登记表,
            费用支付记录表,
            运输登记表,
            支付类型,
            单据类型,
            付款方式WMS,
            付款方式,
            税率组,
            QR活码,
            云文件,
            在途管理,
            库位表,
        }
        public enum FormReportAdvanceSubMenuItem其他
        {
            电子发票,
            电子发票简版,
            未发送的电子发票,
            本月营业额任务设置,
            代号型号颜色转换表,
            空闲队列,
            打印队列,
            打印队列II,
            保修,
            序列登记表,
            查询分机版本,
            费用项目表,
            小票模板,
        }
        public enum FormReportAdvanceSubMenuItem分店
        {
            分店销售排行,
            分店销售发票详情,
            分店报表,
            分店类别销售,
            分店供应商销售,
            分店区间销售,
            分店时间段销售,
            分店库存,
        }
        public enum FormReportAdvanceSubMenuItem商品
        {
            商品多条码表,
            商品型号列表,
        }
        public enum FormReportAdvanceSubMenuItem客户
        {
            客户流水,
        }
        public enum FormReportAdvanceSubMenuItem报表
        {
            单据税率,
            月单据税率,
            单据区域分析,
            单据多次编辑分析,
            分离式日报表,
            分离式月报表,
            月报表不含附加税,
            月报表含附加税,
            系统警报,
            单据税率异常,
            发票税务详单带文字前缀,
            发票税务详单,
            日经营状况表,
            月报表带单据数量,
            客户发票合计MOD347,
            客户发票合计MOD347按季度,
            销售单备注II报表,
            日报表,
            进销存调货详表,
            多发票发票税务详单,
            多发票客户发票合计MOD347,
            单据税率简化版
        }
        public enum FormReportAdvanceSubMenuItem排错
        {
            发票税率计算错误,
            销售税率错误,
            商品税率错误,
            附加税0_详单_计税不准,
            销售单启用欠款_未应用预付款扣除,
        }
        public enum FormReportAdvanceSubMenuItem进货
        {
            进货统计,
            进货明细汇总,
        }
        public enum FormReportAdvanceSubMenuItem销售
        {
            商品经营记录,
            商品经营记录II,
            商品经营记录III,
            销售付款明细,
            销售排行,
            销售排行II,
            销售明细汇总,
            订货单合计,
            订货单行数合计,
            销售单带付款期限
        }
        /// <summary>
        /// None is 0, so a default value means no callback target.
        /// </summary>
        public enum Product查找商品回调
        {
            None,
            FormStockSQL,
            OrdersF2,
            Orders,
            Densen,
            Purchase,
            home,
        }
        /// <summary>
        /// form使用
        /// </summary>
        public enum AuthorizeViews
        {
            /// <summary>
            /// None is 0, so a default AuthorizeViews carries no view.
            /// </summary>
            None,
            Authorized,           //授权
            NotAuthorized,        //非授权
            AuthorizedSageCode,
            AuthorizedVIP登录,
            AuthorizedVIP客户,
            AuthorizedWMS,
            AuthorizedOffice
        }
        public enum AuthorizeRoles
        {
            /// <summary>
            /// Several members per line but still positional: 用户 = 0, and each name gets the next
            /// number in reading order across the lines.
            /// </summary>
            用户, 餐馆, 商场, 代理, 试用客户, 受限客户, VIP客户, 公共客户,
            定制工程, 定制工程Admin,
            Superuser, Administrators,
            R110, R120, R130, R140, 促销, 演示版Admin, 演示版,
            挖矿管理员, 挖矿托管用户, 挖矿理财用户,
            Office单据, Office佣金, Office支票, Office审核, Office超级用户, Office无授权, Office日常登记
        }
        /// <summary>
        /// 严格模式，[Authorize] 中只能使用角色名称(按照数组必须定义的)
        /// 因此，新增的角色名，需要指定到已有的角色名上
        /// app使用
        /// </summary>
        public enum AuthorizeRolesApps
        {
            /// <summary>
            /// Comparisons with AuthorizeRoles must go by name; Administrators is 0 here but 11
            /// there.
            /// </summary>
            Administrators,
            定制工程Admin,
            App审核,
            App超级用户,
            App商品,
            App商品和订单,
            餐馆,
            App订单,
            App售后,
            App无授权,
            App盘点,
        }
        public enum AuthorizeRolesOffice
        {
            /// <summary>
            /// Names such as Office单据 also exist in AuthorizeRoles with other numbers (there
            /// Office单据 is 22; here it is 1).
            /// </summary>
            AuthorizedOffice,
            Office单据,
            Office佣金,
            Office支票,
            Office审核,
            Office超级用户,
            Office无授权,
            Office日常登记,
            Office飞跃,
            Office欧时力,
            Office生产部,
            Office订单,
            Office销售部,
            Office售后部,
        }


        public enum LogType
        {
            /// <summary>
            /// The first ten members carry Chinese display labels; Operate and Update have no
            /// Description attribute, so code that reads one finds none for those two.
            /// </summary>
            [Description("网站")]
            Web,
            [Description("数据库")]
            DataBase,
            [Description("Api接口")]
            ApiRequest,
            [Description("中间件")]
            Middleware,
            [Description("同步")]
            Sync,
            [Description("缓存")]
            Cache,
            [Description("ORM")]
            ORM,
            [Description("文件系统")]
            FileSystem,
            [Description("客户")]
            Client,
            [Description("配货")]
            WMS,
            Operate,
            Update,
        }
        public enum MessengerType
        {
            /// <summary>
            /// Purely positional; with more than fifty members, inserting one anywhere changes the
            /// number of every later message type.
            /// </summary>
            MessengerProductFind,//开启成品条码查找窗体
            MessengerSelectProduct2orders,//成品条码查找窗体选中商品,本地回传给opener窗口
            预览订单,
            MessengerClose,
            OpenOrdersDialog,  //开启添加订单对话框
            HideOrders,
            SelectTable,
            MessengerUcCamQrCode,
            MessengerFormPurchaseDirect,
            MessengerVDSP,
            MessengerVDSPAlert,
            MessengerActiveVip,
            MessengerResetCoupon,//浏览发生器,重置优惠券
            MessengerRefreshCoupon,
            MessengerApplyCoupon,//发送优惠券信息到opener
            销售找钱,
            销售关闭,
            再见,
            总线消息,
            MessengerPriceComparisonClose,
            云端同步消息,
            VIP同步消息,
            MessengerCustomerFix,
            MessengerFormImportDatas,
            MessengerWeight,
            Messenger生成销售单,
            Messenger选择商品,
            Messenger选择商品批次,
            Messenger进货选择商品批次,
            Messenger商品批次历史回调,
            Messenger选择客户,
            Messenger打开销售单,
            Messenger打开进货单,
            Messenger外屏3,
            Messenger外屏3合计,
            Messenger外屏设置,
            Messenger生成进货单,
            Messenger销售单保存详单,
            Messenger商品图片,
            Messenger商品资料,
            Messenger发送到分析器,
            Messenger查看单据操作流程,
            Messenger查看进货单据操作流程,
            Messenger经营历程,
            Messenger外屏3重置表格, //用于清空外屏表格, 外屏3要求
            MessengerScaleResult,
            MessengerScaleReset,
            Messenger在途商品添加,
            顾客指示器,
            语音播报,
            播放控制,
            键盘输入,
            选择国家,
        }
        /// <summary>
        /// 未归类 = 0 is the default, and 其他 = 14 is the last.
        /// </summary>
        public enum Enum客户类型
        {
            未归类, 个人, 批发, 高级批发, 零售, 业务员, 高级业务员, 公司, 代理, 高级代理,
            供应商, 未审批, 禁用, 存疑, 其他
        }
        public enum 模式
        {
            单件, 箱包, 不知道
        }
        public enum 箱包格式
        {
            /// <summary>
            /// Eleven formats over two lines: the box formats take 0–5 (不显示 = 5) and the pack
            /// formats 6–10.
            /// </summary>
            箱数X装箱数, 箱数X装箱数_大于零, 箱数X装箱数_小数格式, 箱数, 装箱数, 不显示,
            包数X装包数, 包数X装包数_大于零, 包数X装包数_小数格式, 包数, 装包数
        }
        public enum 行选择
        {
            /// <summary>
            /// 不改变 = 0, so a default selection action leaves rows as they are.
            /// </summary>
            不改变, 全选, 反选, 取消选择, 隐藏已选择, 隐藏未选择, 取消隐藏
        }
        public enum FolderActions
        {
            /// <summary>
            /// Values are set explicitly from 0 to 7 and agree with declaration order, so
            /// reordering the lines does not change any stored number.
            /// </summary>
            [Description("添加文件夹")]
            Add = 0,
            [Description("删除文件夹")]
            Delete = 1,
            [Description("生成缩略图")]
            BatchThumbnail = 2,
            [Description("文件名换成大写")]
            BatchNameToUpper = 3,
            [Description("文件名空格去除")]
            BatchNameRemoveBlank = 4,
            [Description("解压选中zip文件")]
            UnZipFile = 5,
            [Description("压缩文件夹为zip")]
            ZipDir = 6,
            [Description("同步")]
            SyncFile = 7,
        }
        public enum 控件
        {
            /// <summary>
            /// Positional: CheckBox = 0 through SeparatorLabel = 12.
            /// </summary>
            CheckBox,
            NumberBox,
            TextBox,
            PasswordBox,
            ListBox,
            GroupBox,
            Label,
            NumberBox0,
            NumericUpdown,
            Password,
            Decimal,
            Integer,
            SeparatorLabel,
        }

        public enum 公共账号默认显示价格
        {
            /// <summary>
            /// Null = 0 is labelled as the default; the hide option sits far off at 999, so range
            /// checks over the price choices (1–2) do not include it.
            /// </summary>
            [Description("默认")]
            Null = 0,
            价格1 = 1,
            价格2 = 2,
            [Description("不显示")]
            不显示 = 999
        }
        public enum 支付情况
        {
            /// <summary>
            /// star is 0 and carries the column-title label, so a default value shows that caption
            /// rather than a yes/no answer; No = 1, Si = 2.
            /// </summary>
            [Description("支付情况")]
            star,

            No,

            Si
        }
        public enum 支付情况WMS
        {
            /// <summary>
            /// Only two states, SI = 0 and NO = 1; the order is the reverse of No/Si in 支付情况.
            /// </summary>
            SI,

            NO
        }
        public enum 电子发票收到WMS
        {
            SI,

            NO
        }
        public enum 支付归类
        {
            /// <summary>
            /// Positional: 会计 = 0 through 其它4 = 30.
            /// </summary>
            会计,
            佣金,
            保险,
            出差,
            采购,
            工资,
            律师,
            房租,
            托运,
            燃油,
            电费,
            礼品,
            话费,
            过路费,
            海关税,
            其它税务,
            税务F24,
            垃圾费,
            违规罚款,
            车辆维修,
            日常消耗,
            日常维护,
            服务费用,
            办公用品,
            系统维护,
            网页维护,
            银行费用,
            其它,
            其它2,
            其它3,
            其它4
        }
        /// <summary>
        /// 这是设置的显示分组名称，这个设置 的优先级要高于 类名上的中文翻译，0-90可供使用，100以上保留
        /// </summary>
        public enum 设置分组
        {
            /// <summary>
            /// Twenty-one groups numbered 0 (销售) to 20 (单据打印), which stays inside the 0–90 range
            /// its summary allows.
            /// </summary>
            销售,  //0
            商品,
            数据,
            功能,
            进货,
            客户,
            供应商,
            报表,
            打印,
            系统,
            用户,
            外设,
            电子发票,
            APP,
            API,
            通用,
            隐藏,
            实验,
            促销,
            定价策略,
            单据打印,
        }
        public enum 进货单状态_进货窗体
        {
            /// <summary>
            /// 服务中 = 0, 未开单 = 4, 预留 = 5, 订货单 = 6.
            /// </summary>
            服务中, 结账中, 已结账, 被注销, 未开单,
            预留,
            订货单
        }
        public enum 进货Handler
        {
            /// <summary>
            /// Numbering mixes position and explicit values: 结账进度条 0 to 计算合计接口 6, then 折扣功能按钮 15,
            /// then 折扣组DG计算 9 restarts the count (推销员折扣ED计算 10 … 设置窗口标题 14), 验证并使用商品图片 16 continues
            /// to 后一张功能按钮 28, 关闭销售窗口 30, 同步执行推销员折扣ED计算 32, 新建单据 33, 单据可用状态 34. Adding a member
            /// between 9 and 14 would push 设置窗口标题 onto 15 and make it share a value with 折扣功能按钮.
            /// </summary>
            结账进度条,//折扣
            选择商品成品条码,//折扣
            详单添加,
            打开商品,
            详单删除一行,
            单行只读,
            计算合计接口,//折扣
            折扣功能按钮 = 15,//折扣
            折扣组DG计算 = 9,
            推销员折扣ED计算,
            计算单行ED折扣,
            保存主单,
            保存详单,
            设置窗口标题,
            验证并使用商品图片 = 16,
            单行折扣组_DG_ED_CUS验证并使用,
            初始化订单,
            调入订单,
            复制订单,

            改变客户ID,//折扣
            校验EC列,
            线程Completed,
            选择商品功能按钮,//折扣
            商品功能按钮,
            客户功能按钮,
            前一张功能按钮,
            后一张功能按钮,
            关闭销售窗口 = 30,
            同步执行推销员折扣ED计算 = 32,
            新建单据,
            单据可用状态, //用于调试 content 状态简单获取

        }
        public enum 进货单状态_进货经营历程
        {
            /// <summary>
            /// 分割线 = 5 separates 已结账…未开单 (0–4) from the document kinds 报损单…入货单 (6–11).
            /// </summary>
            已结账, 服务中, 全部, 被注销, 未开单,
            分割线,
            报损单, 订货单, 运输在途, 远程调拨单, 盘点单, 入货单
        }
        public enum 销售界面附加功能
        {
            客户
        }
        public enum 销售Handler
        {
            /// <summary>
            /// Values 0–34 match 进货Handler member for member, including the explicit 15, 9, 16, 30
            /// and 32 (弃用_初始化订单 takes 18, where the other enum has 初始化订单); the extra members
            /// continue from 35 (TimerPIDSerialEnabledTrue) to 51 (计算合计_1BD). Keep the shared part
            /// aligned if either enum is edited.
            /// </summary>
            结账进度条,//折扣
            选择商品成品条码,//折扣
            详单添加,
            打开商品,
            详单删除一行,
            单行只读,
            计算合计接口,//折扣
            折扣功能按钮 = 15,//折扣
            折扣组DG计算 = 9,
            推销员折扣ED计算,
            计算单行ED折扣,
            保存主单,
            保存详单,
            设置窗口标题,
            验证并使用商品图片 = 16,
            单行折扣组_DG_ED_CUS验证并使用,
            弃用_初始化订单,
            调入订单,
            复制订单,
            改变客户ID,//折扣
            校验EC列,
            线程Completed,
            选择商品功能按钮,//折扣
            商品功能按钮,
            客户功能按钮,
            前一张功能按钮,
            后一张功能按钮,
            关闭销售窗口 = 30,
            同步执行推销员折扣ED计算 = 32,
            新建单据,
            单据可用状态, //用于调试 content 状态简单获取
            TimerPIDSerialEnabledTrue,
            TimerSetReadOnlyLineEnabledTrue,
            ToolStripButtonToPayEnabledFalse,
            ToolStripButtonMenuEnabled,
            ToolStripButtonDiscuntVisibleFalse,
            LabelPrintRowText,
            客户,
            前一张,   //onclick
            后一张,   //onclick

            单行折扣组_DG_ED_CUS验证并使用_行对象, //当前行折扣组使用
            FocusTopDraw,
            ShowJson弹窗,
            刷新折扣组_ED后,
            已经全部选择,
            新建点击,
            虚拟单元格重新计算,
            计算合计_1BD,
        }
        public enum 销售表权限
        {
            /// <summary>
            /// 无授权 is last here (5), unlike the record enums where it is 0.
            /// </summary>
            单据, 佣金, 支票, 审核, 超级用户, 无授权
        }
        public enum 生产表权限
        {
            生产部, 订单, 销售部, 审核, 超级用户, 无授权
        }
        public enum 费用表权限
        {
            单据, 佣金, 支票, 审核, 超级用户, 无授权
        }
        public enum 销售单类型
        { 发票, 订单, 报价单 }
        public enum 销售单状态
        {
            /// <summary>
            /// Positional across the wrapped lines: 已结账 = 0 … 在送货 = 10, WMS = 11, 配货完成 = 13, 订货单 =
            /// 14, 未开单 = 17, 全部 = 18, Null = 19, all = 20.
            /// </summary>
            已结账, 服务中, 锁定中, 被注销, 新网络订单, 网络订单, 发送成功, 已处理, 已接收, 在配货, 在送货,
            WMS, PickUping, 配货完成,
            订货单, 调货单, 提货单,
            未开单,
            全部, Null
            , all
        }
        public enum 销售单状态_销售窗体
        {
            /// <summary>
            /// 服务中 = 0 and 结账中 = 1, unlike 销售单状态 where 服务中 is 1; these enums are not
            /// interchangeable by number.
            /// </summary>
            服务中, 结账中, 已结账, 被注销, 未开单,
            报价单, 订货单, 锁定中
        }
        public enum 销售单状态_销售经营历程
        {
            /// <summary>
            /// Numbered 0–11 (锁定中 = 11); 分割线 = 5 separates the basic states from the order and
            /// transfer kinds.
            /// </summary>
            已结账, 服务中, 全部,
            被注销, 未开单, 分割线, 订货单, 调货单, 网络订单, 新网络订单, 提货单, 锁定中
        }
        //销售窗体和销售经营历程剩余添加
        public enum 销售单状态_销售经营历程_补充
        {
            /// <summary>
            /// Numbering starts at 13, past 锁定中 = 11 in 销售单状态_销售经营历程, so values from the two enums
            /// can be stored in one field without clashing; the rest follow to PickUping = 21.
            /// </summary>
            发送成功 = 13, 已处理, 已接收, 在配货, 在送货,
            WMS,
            配货中, 配货完成,
            [Description("拣货中")]
            PickUping
        }
        public enum 销售单状态_简
        {
            /// <summary>
            /// The first three states, in the same order and numbers (0–2) as 销售单状态.
            /// </summary>
            已结账, 服务中, 锁定中,
        }
        public enum 详单类型
        {
            /// <summary>
            /// Positional over three lines: 默认 = 0, caltavex = 6, 名称1和2 = 12, 打印建议零售价 = 14.
            /// </summary>
            默认, 不排序, 打印价格2, 输出名称2, 推销员折扣Base加提成, 推销员折扣, caltavex,
            仅西文_显示星号前段, 仅中文_显示星号后段, 全过滤中文字符, 输出名称2备注Lote, 仅名称II, 名称1和2,
           输出名称2备注Lote2,
            打印建议零售价
        }
        public enum 详单排序
        {
            /// <summary>
            /// 不排序 = 0, so a default value leaves detail lines unsorted.
            /// </summary>
            不排序, 后两位条码, 后两位编号, 后一位条码, 后一位编号, 条码, 编号, 名称, 名称II, 合并同名同单价商品, 自然编号, 自然条码
        }
        public enum 报表分组
        {
            汇总报表, 月报表, 年报表, 年份报表, 单据, 收款终端, 销售员
        }
        public enum 报表分组2
        {
            汇总报表, 月报表, 年报表, 年份报表
        }
        public enum 计税方式
        {
            /// <summary>
            /// The five shared modes are 0–4 here as in the two enums below; 无 = 5 exists only in
            /// this one.
            /// </summary>
            不计算, 不含税, 含税, 海岛税, 出口税,
            无
        }
        public enum 计税方式_销售
        {
            不计算, 不含税, 含税, 海岛税, 出口税
        }
        public enum 计税方式_销售经营历程
        {
            /// <summary>
            /// The first five values match 计税方式_销售 (0–4). The surcharge variants are pinned to 11,
            /// 12, 21, 22, 212, 213 and 101, so they never collide with those five.
            /// </summary>
            不计算, 不含税, 含税, 海岛税, 出口税,
            [Description("不含税 有附加税")]
            不含税_有附加税 = 11,
            [Description("不含税 附加税包含")]
            不含税_附加税包含 = 12,
            [Description("含税 有附加税")]
            含税_有附加税 = 21,
            [Description("含税 附加税包含")]
            含税_附加税包含 = 22,
            [Description("含税  附加税包含")]
            含税__附加税包含 = 212,  //音近词,
            未定义1 = 213,
            [Description("不计算 客户有附加税")]
            不计算_客户有附加税 = 101
        }
        public enum 销售员提成类型
        { 合计, 销售员报表, 销售员合计 }
        public enum 订单模式
        {
            /// <summary>
            /// Null = 0 is labelled as the default, while Default = 3 is labelled as empty.
            /// </summary>
            [Description("默认")]
            Null,
            [Description("Ftp订单")]
            Ftp,
            [Description("快速")]
            isOrderFtp,
            [Description("空")]
            Default
        }
        public enum 日报表类型
        {
            分机, 全部, 订单, 发票, 月报表, 月发票报表, 发票2, 发票3, 发票23, 备注II, 多发票发票税务详单
        }
        public enum 付款天数WMS
        {
            /// <summary>
            /// D7 = 0 … D365 = 5; the day count lives only in the name, so read it from the name or
            /// from 付款天数 rather than from the numeric value.
            /// </summary>
            D7, D30, D60, D90, D180, D365
        }
        public enum 付款方式
        {
            现金, 刷卡, 银行转账, 欠款
        }
        public enum 付款方式WMS
        {
            ASSEGNO,
            BONIFICO,
            CONTANTI,
            VISA,
            ABBONAMENTO
        }
        public enum 对话框结果
        {
            /// <summary>
            /// 按钮0–按钮4 are 0–4, 取消 = 5, the captcha results 6–7, KEY5 = 8, KEY6 = 9,
            /// KEY_FORCE_CLOSE = 10, 确定 = 11; the later KEY and OK/Cancel names are aliases that
            /// reuse 0–4. 取消 (5) differs from Cancel (2), and 确定 (11) differs from OK (1).
            /// </summary>
            按钮0, 按钮1_OK, 按钮2_Cancel, 按钮3, 按钮4, 取消,
            验证码输入正确,
            验证码输入错误,
            KEY5,
            KEY6,
            KEY_FORCE_CLOSE,
            确定,
            KEY0 = 按钮0,
            KEY1_OK = 按钮1_OK,
            KEY2_CANCEL = 按钮2_Cancel,
            KEY3 = 按钮3,
            KEY4 = 按钮4,
            // The sale screen's names for the first two buttons.
            OK = 按钮1_OK,
            Cancel = 按钮2_Cancel,
        }
        public enum 对齐
        {
            /// <summary>
            /// 中间 is an alias of 中 (1), so the two compare equal.
            /// </summary>
            左, 中, 右, 无,
            中间 = 中,
        }
        public enum 刷新合计
        {
            刷新, 不刷新
        }
        public enum 性别
        {
            未知, 男, 女
        }
        public enum 月份
        {
            /// <summary>
            /// Months are 0-based here: 一月 = 0, so add 1 to compare with a calendar month number.
            /// </summary>
            一月, 二月, 三月, 四月, 五月, 六月, 七月, 八月, 九月, 十月, 十一月, 十二月
        }
        public enum 查找匹配方式
        {
            /// <summary>
            /// Each description shows the match pattern, with * for the search text and % on the
            /// open side or sides; values are fixed at 0–3.
            /// </summary>
            [Description("模糊 %*%")]
            模糊 = 0,
            [Description("精确 *")]
            精确 = 1,
            [Description("前端 %*")]
            前端 = 2,
            [Description("后端 *%")]
            后端 = 3
        }
        public enum 批次管理使用类型
        {
            /// <summary>
            /// Positional: 手动编辑 = 0 through 异常 = 10.
            /// </summary>
            手动编辑, 销售, 销售退货, 进货, 进货退货, 盘点, 报损, 报溢, 调拨, 其他, 异常
        }

        public enum 警报类型
        {
            /// <summary>
            /// These names appear in 事件类型 one position higher (商品 is 0 here, 1 there), and 全部 is 13
            /// here but 16 there; map between the two by name.
            /// </summary>
            商品, 客户, 供应商, 销售, 进货, 税务, 系统, 数据库, 文件系统, 配货, 对货, 进货对货, 流水账,
            全部
        }
        public enum 警报级别
        {
            /// <summary>
            /// 普通 = 0 is the lowest level, and 全部 = 5 follows the levels, so numeric comparisons
            /// for severity must exclude it.
            /// </summary>
            普通, 需要注意, 联系客服, 严重, 非常严重,
            全部
        }
        public enum WMS单据类型
        {
            /// <summary>
            /// 无 = 0 is labelled as the prompt to choose, and 路单 = 1, 发票 = 2, 作废 = 3.
            /// </summary>
            [Description("选择")]
            无 = 0,
            路单, 发票, 作废
        }

        public enum 优惠券状态
        {
            /// <summary>
            /// 启用 = 0, and the rest follow by position, so 满立减 = 8, 积分兑券1 = 9 and 积分兑券10 = 18.
            /// </summary>
            启用 = 0, 停用, 过期, 学生卡, 特权卡, 月回馈, 年回馈, 已使用, 满立减,
            积分兑券1, 积分兑券2, 积分兑券3, 积分兑券4, 积分兑券5,
            积分兑券6, 积分兑券7, 积分兑券8, 积分兑券9, 积分兑券10
        }
        public enum 会员日活动方式
        {
            /// <summary>
            /// Explicit 0–2, matching declaration order.
            /// </summary>
            无 = 0, 折上折 = 1, 特权卡 = 2
        }
        public enum APP付款方式
        {
            /// <summary>
            /// Explicit 0–5; 默认 = 0 is the default payment choice.
            /// </summary>
            默认 = 0, 货到付款_现金 = 1, 货到付款_刷卡 = 2, 银行转账 = 3, 预存款支付 = 4, 到店自取 = 5
        }
        public enum APP订单格式
        {
            默认, 简单, 宽大, 定制A, 定制B, 定制C
        }
        public enum APP订单表头格式
        {
            淡, 黑, 无,
        }
        public enum 默认日期范围
        {
            天, 周, 月, 季度, 年, 去年
        }

        /// <summary>
        /// Positional: ConsumidorFinal_最终消费者_DUI = 0 through DocumentoOficialExpedidoResidencia =
        /// 13; the summaries add the alternate codes for two members and Otro.
        /// </summary>
        public enum enum客户类型2
        {
            /// <summary>
            /// 秘鲁=DUI
            /// </summary>
            ConsumidorFinal_最终消费者_DUI,

            /// <summary>
            /// 秘鲁 = RUC
            /// </summary>
            Contribuyente_公司_NIT,

            Gobierno_政府,
            Extranjero_外国人_PASAPORTE,
            餐馆,
            零售,
            批发,
            会员卡,
            VIP,
            _Salvador_,
            Carnet_de_residente,

            /// <summary>
            /// 秘鲁 = 其他 / SalvadorOtro
            /// </summary>
            Otro, 

            DocumentoOficialExpedidoResidencia
        }
        public enum 附加单据类型
        {
            /// <summary>
            /// Wider than 单据类型: 路单 is 4 here but 1 there, so map by name.
            /// </summary>
            无, 运输单, 采购单, 清关单, 路单, 发票, 退单, 作废, POS注销单据, 其他, 抽奖单, 不扣库存,
            TransportDocs2,
        }
        public enum 单据类型
        {
            无, 路单, 发票, 退单, 作废, POS注销单据, 其他
        }
        public enum 单据类型WMS
        {
            /// <summary>
            /// B = 0, A = 1, A1 = 2, 作废 = 3.
            /// </summary>
            B, A, A1, 作废
        }
        public enum 审核
        {
            未审核, 已审核, 全部
        }
        public enum 审核情况
        {
            /// <summary>
            /// star is last here (2) and labelled as all, unlike 支付情况 where star is 0.
            /// </summary>
            未审核, 已审核,
            [Description("全部")]
            star
        }
        public enum 结算情况
        {
            未结算, 已结算,
            [Description("全部")]
            star
        }
        public enum 分离式月报表类型
        {
            /// <summary>
            /// 全部 = 0 covers all, followed by the three split variants 1–3.
            /// </summary>
            全部, 含附加税, 不含附加税, 附加税分离
        }
        public enum 支票情况
        {
            /// <summary>
            /// Same shape as 支付情况: star = 0 is the caption, No = 1, Si = 2.
            /// </summary>
            [Description("支票情况")]
            star,

            No,

            Si
        }
        public enum 支票期限
        {
            /// <summary>
            /// star = 0 is the caption; Yes = 1 for due cheques, No = 2 for cheques not yet due.
            /// </summary>
            [Description("支票期限")]
            star,
            [Description("支票已到期")]
            Yes,
            [Description("支票未到期")]
            No
        }
        public enum 到期情况
        {
            /// <summary>
            /// Descriptions wrap the text in inline tags; 未到期 has no Description.
            /// </summary>
            [Description("<n>无</n>")]
            无,
            [Description("<b>已到期</b>")]
            已到期,
            未到期
        }
        public enum 付款期限
        {
            /// <summary>
            /// Same layout as 支票期限, with payment captions.
            /// </summary>
            [Description("付款期限")]
            star,
            [Description("付款已到期")]
            Yes,
            [Description("付款未到期")]
            No
        }
        public enum 销售登记表部门权限
        {
            /// <summary>
            /// Same names and numbers as EnumsSalesRecord (无授权 = 0 … 超级用户 = 5).
            /// </summary>
            无授权 = 0,
            单据,
            佣金,
            支票,
            审核,
            超级用户,
        }
        public enum 销售登记表部门权限WMS
        {
            无授权 = 0,
            单据,
            佣金,
            支票,
            审核,
            超级用户,
        }
        public enum 销售登记表付款方式
        {
            /// <summary>
            /// star = 0 is the caption; the payment codes follow 1–5 in an order that differs from
            /// 付款方式WMS (VISA is 5 here, 3 there).
            /// </summary>
            [Description("付款方式")]
            star,
            ASSEGNO,
            BONIFICO,
            CONTANTI,
            ABBONAMENTO,
            VISA
        }

        public enum 调试级别
        {
            /// <summary>
            /// Positional across the wrapped lines: 启动 = 0 … 输入条码焦点 = 11, 输入条码线程 = 12, 错误 = 23.
            /// </summary>
            启动, 大纲, 主要, 诊断, 详细, 网络订单, SQL语句, 线程, VIP, 预览, 销售_无, 输入条码焦点,
            输入条码线程,
            计算合计,
            计算ED,
            cell跳转,
            执行堆栈,
            除错,
            一般,
            信息,
            基础,
            调试,
            错误,
        }
        public enum 调试输出
        {
            /// <summary>
            /// 调试窗口 = 0 is the default output target.
            /// </summary>
            调试窗口, 控制台, Log文件, Sqlite文件,
            主数据库
        }
        public enum HiDpi
        {
            自动,
            无,
        }
        public enum 预览版功能
        {
            /// <summary>
            /// 无 = 0 and 即时堆栈 = 2, so 1 has no name.
            /// </summary>
            无, 即时堆栈 = 2
        }

        /// <summary>
        /// 根据不同设备, 支持不同格式的打印
        /// </summary>
        public enum enumPrintType
        {
            /// <summary>
            /// Descriptions give the display label; the trailing comments name the device each
            /// format is for.
            /// </summary>
            [Description("订单")]
            Albaran,  // 酒楼打印机
            [Description("发票")]
            Factura,  // 出纳机
            [Description("打印标签")]
            Label,  // 打印标签
            [Description("RAW")]
            RAW,
        }

        public enum enumVipType
        {
            dorvitor, APP, 小程序, 小程序I, 小程序II,
        }
        public enum enum数据库类型
        {
            /// <summary>
            /// Descriptions are display labels that include example server paths; the values stay
            /// positional from 单机版 = 0 to HK = 7.
            /// </summary>
            [Description("单机版[本机数据库]")]
            单机版,
            [Description("本机　.\\sqlexpress")]
            本机,
            [Description("英特网 x.x.x.x\\sqlexpress")]
            英特网,
            [Description("局域网 192.168.1.100\\sqlexpress")]
            局域网,
            [Description("YUN")]
            YUN,
            [Description("YUN24")]
            YUN24,
            [Description("动态地址")]
            动态地址,

            [Description("HK")]
            HK
        }
        public enum suptype功能代码
        {
            /// <summary>
            /// 启用件 = 0 through 启用箱_包_件 = 3.
            /// </summary>
            启用件, 启用箱_件, 启用包_件, 启用箱_包_件
        }

        public enum 保存方式
        {
            /// <summary>
            /// 旧版SQL = 0 is the default save method.
            /// </summary>
            旧版SQL,
            AppendData,
            EndEdit,
            I,
            更新,
            修改,
        }
        public enum 保存类型
        {
            商品对比价格中间表,
            无
        }
        public enum VIP卡状态
        {
            正常, 需要注意, 冻结
        }
        public enum propertyName绑定
        {


            /// <summary>
            /// Names match control property names; CheckBox = 14 at the end is a control type
            /// rather than a property.
            /// </summary>
            Checked,
            SelectedItem,
            Visible,
            Text,
            Value,
            SelectedIndex,

            BackColor,
            ForeColor,

            DataSource,
            Enabled,
            CheckState,
            Image,
            SelectedValue,
            FilterStock,
            /// <summary>A check box bound to a yes/no setting (FormMiniOrderEdit): the binding is on its Checked.</summary>
            CheckBox,
        }
        public enum SysLog类型
        {
            /// <summary>
            /// 全部 = 0 sits before the real categories, which start at 默认 = 1 and end at 同步故障 = 26.
            /// </summary>
            全部,
            默认, 销售单据, 重复单据, 系统操作, 系统警告, 系统配置, 数据管理, 用户管理, 版本,
            系统日志, 强制删除, 计划任务, 优惠券, 业务员佣金, 收银机, 计划任务报警, 自动纠错, 关键操作,
            APP单据, APP,
            电子发票,
            会员卡积分,
            登录,
            刷卡机,
            Office,
            备份,
            同步故障,
        }
        public enum 商品多语言分隔方式
        {
            不分割, 非中文取符号前, 非中文取符号后
        }
        public enum 客显信息
        {
            /// <summary>
            /// The trailing comments mark positions that follow from declaration order: 重置 = 0, 欢迎
            /// = 7, 找钱 = 8, 销售商品信息 = 13.
            /// </summary>
            重置,  // 0
            登录,
            登录用户,
            登录密码,
            登录成功,
            登录失败,
            系统标语,
            欢迎, // 7
            找钱,   // 8
            下一位,
            商品搜索结果重复,
            号码不存在,
            库存小于当前开单数量,
            销售商品信息,  // 13
            销售合计,
            销售找钱,
            销售关闭,
            再见,
            销售删除一行商品信息,
            主消息,
            产品没库存,
            产品没找到,
            产品重复,
            关闭,
            复位,
            客显消息OK,
            总计,
            找零,
            显示查找出的商品列表_提示客户选择,
            没有查到商品_请重试,
            登陆,
            登陆OK,
            登陆false,
            登陆中,
            登陆中2,
            系统消息,
            附助消息,
        }
        /// <summary>
        /// How Chinese text is filtered out of the A4 order lines (FormOrdersA4_2).
        /// </summary>
        public enum 过滤中文类型
        {
        }
        public enum 商品状态
        {
            /// <summary>
            /// 正常 = 0 … 新品 = 8, 未设置 is set to -1 so it sits outside that range, and Normal is an
            /// alias equal to 正常.
            /// </summary>
            正常, 预定, 停产, 断货, 状态, 特价, 促销, 热卖, 新品,
            未设置 = -1,
            Normal = 正常,
        }
        public enum VoiceStyle
        {
            /// <summary>
            /// sad = 0, calm = 1, customerservice = 2.
            /// </summary>
            sad,

            calm,

            customerservice,
        }

        public enum VoiceRole
        {
            YoungAdultFemale,

            OlderAdultMale,
        }
        public enum VoiceName
        {
            /// <summary>
            /// Each Description holds the hyphenated voice name, and the identifier is that text
            /// with underscores, since a hyphen cannot appear in a C# identifier; convert by
            /// reading the Description, not by printing the member name.
            /// </summary>
            [Description("en-US-AriaNeural")]
            en_US_AriaNeural,

            [Description("en-US-JennyNeural")]
            en_US_JennyNeural,

            [Description("en-US-GuyNeural")]
            en_US_GuyNeural,

            [Description("es-ES-AbrilNeural")]
            es_ES_AbrilNeural,

            [Description("es-ES-AlvaroNeural")]
            es_ES_AlvaroNeural,

            [Description("es-ES-ElviraNeural")]
            es_ES_ElviraNeural,

            [Description("zh-CN-XiaoxiaoNeural")]
            zh_CN_XiaoxiaoNeural,

            [Description("zh-CN-XiaomoNeural")]
            zh_CN_XiaomoNeural,

            [Description("zh-HK-HiuGaaiNeural")]
            zh_HK_HiuGaaiNeural,

            [Description("zh-HK-WanLungNeural")]
            zh_HK_WanLungNeural
        }
        public enum 事件类型
        {
            /// <summary>
            /// The trailing comments mark positions (无 = 0, 文件系统 = 9, 进货对货 = 12, 货道销售排行 = 15); 全部 =
            /// 16 is followed by 同步Sage队列任务 = 17.
            /// </summary>
            无,//0
            商品,
            客户,
            供应商,
            销售,
            进货,
            税务,
            系统,
            数据库,
            文件系统,//9
            配货,
            对货,
            进货对货,   //12
            流水账,
            定时任务,
            货道销售排行, //15
            全部,
            同步Sage队列任务,
        }
        public enum 平台
        {
            /// <summary>
            /// Explicit values 0–10, then tienda_Sql takes 11 by position.
            /// </summary>
            All = 0,
            Winform = 1,
            WPF = 2,
            Blazor = 3,
            API = 4,
            APP = 5,
            Xamarin = 6,
            WinformWPF = 7,
            WinformBlazor = 8,
            WinformBlazorAPI = 9,
            WPF_RES = 10,
            tienda_Sql,
        }

        public enum ResLogType
        {
            /// <summary>
            /// 全部 = 0 is first, then the log categories 1–8.
            /// </summary>
            全部,
            系统操作,
            系统警告,
            系统日志,
            收银机,
            关键操作,
            电子发票,
            会员卡,
            外卖,
        }

        public enum OPOS
        {
            /// <summary>
            /// Descriptions hold the control sequences written for each style; 双倍大小 and 二倍 carry
            /// the same text but are distinct values (1 and 6), so a reverse lookup by text finds
            /// two members.
            /// </summary>
            [Description("|N")]
            新行,
            [Description("|2C")]
            双倍大小,
            [Description("|bC")]
            黑体,
            [Description("|2rC")]
            二居中,
            [Description("|cA")]
            居中,
            [Description("|1C")]
            一倍,
            [Description("|2C")]
            二倍,
        }

        public enum FunctionType
        {
            /// <summary>
            /// URL = 0 opens a link, and None is 6, not 0, so an unassigned FunctionType means URL.
            /// </summary>
            [Description("打开链接")]
            URL,
            [Description("打开商品")]
            ProductID,
            [Description("打开分类")]
            CategoryID,
            [Description("打开顶级分类")]
            CategoryTop,
            [Description("打开供应商")]
            SupplierID,
            [Description("打开广告")]
            AdID,
            [Description("无")]
            None,
            [Description("搜索商品")]
            SearchProducts,
            [Description("搜索活动")]
            Leng5remark,

        }
        public enum SectionType
        {
            /// <summary>
            /// Positional: CarouselSection = 0 through ProductsCode = 13, each with a display
            /// label.
            /// </summary>
            [Description("头部轮播")]
            CarouselSection,
            [Description("分类推荐")]
            CatelSection,
            [Description("整条广告")]
            ADSection,
            [Description("秒杀")]
            SeckillSection,
            [Description("团购")]
            GroupSection,
            [Description("热销")]
            HotSection,
            [Description("猜你喜欢")]
            GuessSection,
            [Description("打折专区")]
            DiscountSection,
            [Description("促销专区")]
            PromotionSection,
            [Description("新品专区")]
            NewProductsSection,
            [Description("分割条")]
            SplitSection,
            [Description("特定商品")]
            ProductsSpecific,
            [Description("特定商品II")]
            ProductsSpecificII,
            [Description("特定商品编号")]
            ProductsCode
        }
        public enum APP下单页面模式
        {
            /// <summary>
            /// 加减按钮 = 0 is the default page mode.
            /// </summary>
            加减按钮,
            立即购买和加入购物车
        }
        public enum APP类别页面模式
        {
            /// <summary>
            /// 默认 = 0; 整合_外文经典 = 2 has a Description, 整合 = 3 does not.
            /// </summary>
            默认,
            经典,
            [Description("中文整合,外文经典")]
            整合_外文经典,
            整合
        }
        public enum APP首页生成
        {
            /// <summary>
            /// 默认 = 0; the last three names match the last three SectionType names, but the numbers
            /// differ (特定商品 is 9 here, 11 there).
            /// </summary>
            默认,
            所有类别,
            折扣商品,
            生成猜你喜欢,
            热销商品,
            顶级类别,
            顶级类别_图,
            随机新品,
            新品X,
            特定商品,
            特定商品II,
            特定商品编号
        }
        public enum 国家代码
        {
            /// <summary>
            /// Each value is set explicitly and not in declaration order, so sorting by value gives
            /// another order (Rusia = 7 is lowest, Finlandia = 358 highest), and casting a number
            /// not in the list gives an unnamed value.
            /// </summary>
            [Description("德国")]
            Alemania = 49,
            [Description("奥地利")]
            Austria = 43,
            [Description("比利时")]
            Bélgica = 32,
            [Description("西班牙")]
            España = 34,
            [Description("芬兰")]
            Finlandia = 358,
            [Description("法国")]
            Francia = 33,
            [Description("希腊")]
            Grecia = 30,
            [Description("荷兰")]
            Holanda = 31,
            [Description("意大利")]
            Italia = 39,
            [Description("葡萄牙")]
            Portugal = 351,
            [Description("英国")]
            ReinoUnido = 44,
            [Description("俄罗斯")]
            Rusia = 7,
            [Description("瑞典")]
            Suecia = 46,
            [Description("瑞士")]
            Suiza = 41
        }

        public enum LookupServiceType_WMS
        {
            /// <summary>
            /// 未定义 = 0 is the default lookup; several names match other enums (付款方式WMS, 单据类型WMS),
            /// but here they only select which list to load.
            /// </summary>
            未定义, 销售员列表,
            付款方式WMS,
            电子发票收到WMS,
            支付情况WMS,
            单据类型WMS,
            支付归类WMS,
            付款天数WMS,
            单据类型2WMS,
            客户列表,
            客户列表ID,
            供应商列表,
            类别列表,
            产品列表,
            单据类型,
            会员等级,
            客户分组,
            街道名称,
            费用类型,
            客户列表RES,
            元素RES,
            ReserveClientID,
            ReserveProjectID,
            商品附加多选,
            商品附加多选组,
            过敏原,
            外卖回款,

            标签配置
        }
        /// <summary>
        /// Same first four names as 单据类型, one lower: 路单 = 0 here, 1 there.
        /// </summary>
        public enum 单据类型2WMS { 路单, 发票, 退单, 作废 }
        public enum 商品日期类型
        {
            /// <summary>
            /// 无 = 0 means no date type.
            /// </summary>
            无, 过期日, 折扣过期日
        }
        public enum enum打印商品名称方式
        {
            /// <summary>
            /// 中西文 = 0 is the default. The numbered split options describe which parts of a
            /// three-part name2 are kept. 未指定 comes last (11), not at 0.
            /// </summary>
            中西文,
            [Description("仅西文[显示*星号前段]")]
            仅西文_显示星号前段,
            [Description("仅中文[显示*星号后段]")]
            仅中文_显示星号后段,
            [Description("全过滤中文字符-条码排序")]
            全过滤中文字符_条码排序,
            仅名称II, //整段一起判断
            [Description("名称2符号分割取1和2, 例如:中文/尺寸/西文, 输出 中文+尺寸")]
            名称2符号分割取1和2,
            [Description("名称2符号分割取3和2, 例如:中文/尺寸/西文, 输出 西文+尺寸")]
            名称2符号分割取3和2,
            [Description("名称2符号分割取1和3, 例如:中文/尺寸/西文, 输出 中文+西文")]
            名称2符号分割取1和3,
            [Description("名称2符号分割取2和3, 例如:中文/尺寸/西文, 输出 尺寸+西文")]
            名称2符号分割取2和3,
            [Description("西文+名称2")]
            西文加名称2,
            [Description("中文+名称2")]
            中文加名称2,
            [Description("中西文+名称2")]
            中西文加名称2,
            未指定
        }
    }
}
