using Abtracts = DORVOLIO.EnumsRes;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.EnumsRes
{
    public enum ConfigKey
    {
        /// <summary>
        /// 收款开钱箱
        /// </summary>
        [Description("收款开钱箱")]
        [ConfigAttribute("功能", "收款")]
        PrintCajonEnable,
        /// <summary>
        /// 非收款开钱箱
        /// </summary>
        [Description("非收款开钱箱")]
        [ConfigAttribute("功能", "收款")]
        PrintCajonEnable2,
        /// <summary>
        /// 收款显示更多选项
        /// </summary>
        [Description("收款显示更多选项")]
        [ConfigAttribute("功能", "收款")]
        PrintMoreOptionEnable,
        /// <summary>
        /// 收款成功蜂鸣提醒
        /// </summary>
        [Description("收款成功蜂鸣提醒")]
        [ConfigAttribute("功能", "收款")]
        PaySuccessfulBeep,
        /// <summary>
        /// 收款停留
        /// </summary>
        [Description("收款停留")]
        [ConfigAttribute("功能", "收款")]
        ChangeInfoDelay,
        /// <summary>
        /// 收款停留超时(默认10秒)
        /// </summary>
        [Description("收款停留超时(默认10秒)")]
        [ConfigAttribute("功能", "收款")]
        ChangeInfoDelayTimeOut,
        /// <summary>
        /// 结账后不返回桌面
        /// </summary>
        [Description("结账后不返回桌面")]
        [ConfigAttribute("功能", "收款")]
        KeepOrderWindosAfterCheck,
        /// <summary>
        /// 收款机启用
        /// </summary>
        [Description("收款机启用")]
        [ConfigAttribute("功能", "外设")]
        CashtorEnable,
        /// <summary>
        /// 收款机收款不打开钱箱
        /// </summary>
        [Description("收款机收款不打开钱箱")]
        [ConfigAttribute("功能", "外设")]
        CashtorNoExecCajon,
        /// <summary>
        /// 收款机启用时隐藏现金付款方式
        /// </summary>
        [Description("收款机启用时隐藏现金付款方式")]
        [ConfigAttribute("功能", "收款")]
        CashtorEnableHideCashMode,
        /// <summary>
        /// 折扣使用百分比
        /// </summary>
        [Description("折扣使用百分比")]
        [ConfigAttribute("功能", "收款")]
        DiscountWithPercentage,
        /// <summary>
        /// 折扣按钮放到默认
        /// </summary>
        [Description("折扣按钮放到默认")]
        [ConfigAttribute("功能", "收款")]
        DiscountInDefaultBar,
        /// <summary>
        /// 分单按钮放到默认
        /// </summary>
        [Description("分单按钮放到默认")]
        [ConfigAttribute("功能", "收款")]
        SplitInDefaultBar,
        /// <summary>
        /// 启用费用模块
        /// </summary>
        [Description("启用费用模块")]
        [ConfigAttribute("功能", "模块")]
        EnableFinancialModule,
        /// <summary>
        /// 启用外卖输入模块
        /// </summary>
        [Description("启用外卖输入模块")]
        [ConfigAttribute("功能", "模块")]
        PrintDeliveryModule,
        /// <summary>
        /// 启用登录模块
        /// </summary>
        [Description("启用登录模块")]
        [ConfigAttribute("功能", "模块")]
        EnableForceLogin,
        /// <summary>
        /// 登录模块列出所有用户
        /// </summary>
        [Description("登录模块列出所有用户")]
        [ConfigAttribute("功能", "模块")]
        LoginWithNames,
        /// <summary>
        /// 未登录不能减菜
        /// </summary>
        [Description("未登录不能减菜")]
        [ConfigAttribute("功能", "审核")]
        EnableCannotReduceWithoutLoggingIn,
        /// <summary>
        /// 返回首页强制登录
        /// </summary>
        [Description("返回首页强制登录")]
        [ConfigAttribute("功能")]
        ForceLoginWhenOrdersBackToMain,
        /// <summary>
        /// 记录销单
        /// </summary>
        [Description("记录销单")]
        [ConfigAttribute("功能", "审核")]
        logCancelOp,
        /// <summary>
        /// 限制删菜
        /// </summary>
        [Description("限制删菜")]
        [ConfigAttribute("功能", "审核")]
        QuantityModifyLimit,
        /// <summary>
        /// 限制清空
        /// </summary>
        [Description("限制清空")]
        [ConfigAttribute("功能", "审核")]
        EmptyOrderLimit,
        /// <summary>
        /// 记录删菜/清空/销台
        /// </summary>
        [Description("记录删菜/清空/销台")]
        [ConfigAttribute("功能", "审核")]
        LogDelEmptyCancel,
        /// <summary>
        /// 减数量需要确认
        /// </summary>
        [Description("减数量需要确认")]
        [ConfigAttribute("功能", "审核")]
        ConfirmBeforeDelete,
        /// <summary>
        /// 记录打印最高金额
        /// </summary>
        [Description("记录打印最高金额")]
        [ConfigAttribute("功能", "审核")]
        LogPrintMaximumAmount,
        /// <summary>
        /// 启用编辑单据
        /// </summary>
        [Description("启用编辑单据")]
        [ConfigAttribute("功能", "审核")]
        EnableEditTicket,
        /// <summary>
        /// 重打单据
        /// </summary>
        [Description("重打单据")]
        [ConfigAttribute("功能")]
        RePrintTicket,
        /// <summary>
        /// 允许退单
        /// </summary>
        [Description("允许退单")]
        [ConfigAttribute("功能")]
        EnableReturnProducts,
        /// <summary>
        /// 价格可改
        /// </summary>
        [Description("价格可改")]
        [ConfigAttribute("功能")]
        EnablePriceModify,
        /// <summary>
        /// 菜号自动生成
        /// </summary>
        [Description("菜号自动生成")]
        [ConfigAttribute("功能")]
        AutoGeneratedCodes,
        /// <summary>
        /// 只显示指定组别
        /// </summary>
        [Description("只显示指定组别")]
        [ConfigAttribute("功能")]
        GroupIDOnly,
        /// <summary>
        /// 菜品自动下架和提醒
        /// </summary>
        [Description("菜品自动下架和提醒")]
        [ConfigAttribute("功能")]
        ProductAutoHideWithStock,
        /// <summary>
        /// 手改发票号
        /// </summary>
        [Description("手改发票号")]
        [ConfigAttribute("功能")]
        ModInvoiceNoEnable,
        /// <summary>
        /// 版本
        /// </summary>
        [Description("版本")]
        [ConfigAttribute("功能")]
        Ver,
        /// <summary>
        /// 调试
        /// </summary>
        [Description("调试")]
        [ConfigAttribute("功能")]
        DebugMode,
        /// <summary>
        /// 分单每次点击只处理一个菜
        /// </summary>
        [Description("分单每次点击只处理一个菜")]
        [ConfigAttribute("功能", "收款")]
        SplitOneByOne,
        /// <summary>
        /// 使用过渡效果
        /// </summary>
        [Description("使用过渡效果")]
        [ConfigAttribute("功能", "性能")]
        UseTransitionEffects,
        /// <summary>
        /// 自动优化显示效果:超过180个菜,使用分组显示
        /// </summary>
        [Description("自动优化显示效果:超过180个菜,使用分组显示")]
        [ConfigAttribute("功能", "性能")]
        AutoOptimizeDisplayEffects,
        /// <summary>
        /// 点餐按钮不显示已点数量(适用于菜单很多的场景,响应速度更快)
        /// </summary>
        [Description("点餐按钮不显示已点数量(适用于菜单很多的场景,响应速度更快)")]
        [ConfigAttribute("功能", "性能")]
        MenuHideOrderQuantity,
        /// <summary>
        /// 启用合并餐台
        /// </summary>
        [Description("启用合并餐台")]
        [ConfigAttribute("功能")]
        EnableMergedTables,
        /// <summary>
        /// 启用触摸声音反馈
        /// </summary>
        [Description("启用触摸声音反馈")]
        [ConfigAttribute("功能")]
        TouchBeep,
        /// <summary>
        /// 结账后询问是否保留餐台状态
        /// </summary>
        [Description("结账后询问是否保留餐台状态")]
        [ConfigAttribute("功能", "收款")]
        KeepOrderAfterCheck,
        /// <summary>
        /// 显示提示信息
        /// </summary>
        [Description("显示提示信息")]
        [ConfigAttribute("功能", "性能")]
        EnablePrompt,
        /// <summary>
        /// 使用OBS
        /// </summary>
        [Description("使用OBS")]
        [ConfigAttribute("功能", "性能")]
        EnableOBS,
        /// <summary>
        /// 日报表延迟(次日5时前都算当天帐)
        /// </summary>
        [Description("日报表延迟(次日5时前都算当天帐)")]
        [ConfigAttribute("报表")]
        ReportDelay5h,
        /// <summary>
        /// 月报表显示收款方式
        /// </summary>
        [Description("月报表显示收款方式")]
        [ConfigAttribute("报表")]
        reportHistoryWithRecivedDetails,
        /// <summary>
        /// 报表显示时间
        /// </summary>
        [Description("报表显示时间")]
        [ConfigAttribute("报表")]
        ReportDisplayTime,
        /// <summary>
        /// 报表显示员工
        /// </summary>
        [Description("报表显示员工")]
        [ConfigAttribute("报表")]
        ReportDisplayEmployee,
        /// <summary>
        /// 日结打印销售排行榜
        /// </summary>
        [Description("日结打印销售排行榜")]
        [ConfigAttribute("报表")]
        ReportZPrintTopSale,
        /// <summary>
        /// 日结销售排行榜显示全部菜品(默认只显示前15个)
        /// </summary>
        [Description("日结销售排行榜显示全部菜品(默认只显示前15个)")]
        [ConfigAttribute("报表")]
        ReportZTopSaleAll,
        /// <summary>
        /// 存入历史报表时保留未结账单据
        /// </summary>
        [Description("存入历史报表时保留未结账单据")]
        [ConfigAttribute("报表")]
        SaveReportKeepUncheckedOrders,
        /// <summary>
        /// 启用传菜模块
        /// </summary>
        [Description("启用传菜模块")]
        [ConfigAttribute("FreeRes")]
        EnableTransferModule,
        /// <summary>
        /// 启用厨房显示器模块
        /// </summary>
        [Description("启用厨房显示器模块")]
        [ConfigAttribute("FreeRes")]
        EnableCookMonitorModule,
        /// <summary>
        /// 删菜需要密码
        /// </summary>
        [Description("删菜需要密码")]
        [ConfigAttribute("FreeRes")]
        DeleteWithPassword,
        /// <summary>
        /// 启用快速点餐
        /// </summary>
        [Description("启用快速点餐")]
        [ConfigAttribute("FreeRes")]
        QuicklyOrder,
        /// <summary>
        /// 启用Freekey
        /// </summary>
        [Description("启用Freekey")]
        [ConfigAttribute("FreeRes")]
        FreekeyTimer,
        /// <summary>
        /// 左边单据内容列表宽度
        /// </summary>
        [Description("左边单据内容列表宽度")]
        [ConfigAttribute("FreeRes")]
        OrderDetalisListWidth,
        /// <summary>
        /// 点餐按钮大小
        /// </summary>
        [Description("点餐按钮大小")]
        [ConfigAttribute("FreeRes")]
        OrderCtrlWidth,
        /// <summary>
        /// 客户资料锁定
        /// </summary>
        [Description("客户资料锁定")]
        [ConfigAttribute("FreeRes")]
        statedisabled,
        /// <summary>
        /// km800
        /// </summary>
        [Description("km800")]
        [ConfigAttribute("FreeRes")]
        km800,
        /// <summary>
        /// 餐桌二维码
        /// </summary>
        [Description("餐桌二维码")]
        [ConfigAttribute("FreeRes")]
        QRCodeDeskEnable,
        /// <summary>
        /// 餐桌二维码TOKEN
        /// </summary>
        [Description("餐桌二维码TOKEN")]
        [ConfigAttribute("FreeRes")]
        QRCodeDeskTOKEN,
        /// <summary>
        /// 店内二维码
        /// </summary>
        [Description("店内二维码")]
        [ConfigAttribute("FreeRes")]
        QRCodeInsideEnable,
        /// <summary>
        /// 店内二维码TOKEN
        /// </summary>
        [Description("店内二维码TOKEN")]
        [ConfigAttribute("FreeRes")]
        QRCodeInsideTOKEN,
        /// <summary>
        /// 授权码
        /// </summary>
        [Description("授权码")]
        [ConfigAttribute("FreeRes")]
        AutCode,
        /// <summary>
        /// ExpiredDate
        /// </summary>
        [Description("ExpiredDate")]
        [ConfigAttribute("FreeRes")]
        ExpiredDate,
        /// <summary>
        /// FreeRes 令牌
        /// </summary>
        [Description("FreeRes 令牌")]
        [ConfigAttribute("FreeRes")]
        FreeResKey,
        /// <summary>
        /// 自动打开JovenRes
        /// </summary>
        [Description("自动打开JovenRes")]
        [ConfigAttribute("FreeRes")]
        UseJovenRes,
        /// <summary>
        /// JovenRes Beta
        /// </summary>
        [Description("JovenRes Beta")]
        [ConfigAttribute("FreeRes")]
        UseJovenResBeta,
        /// <summary>
        /// 本地后台使用JovenRes图片,禁用本地图片功能
        /// </summary>
        [Description("本地后台使用JovenRes图片,禁用本地图片功能")]
        [ConfigAttribute("FreeRes")]
        UseJovenResPhotoUrl,
        /// <summary>
        /// 启用半份菜
        /// </summary>
        [Description("启用半份菜")]
        [ConfigAttribute("FreeRes")]
        OrderHalfServing,
        /// <summary>
        /// 锁定密码
        /// </summary>
        [Description("锁定密码")]
        [ConfigAttribute("FreeRes")]
        AdminPW,
        /// <summary>
        /// 使用打印队列
        /// </summary>
        [Description("使用打印队列")]
        [ConfigAttribute("FreeRes")]
        UseTaskListPrint,
        /// <summary>
        /// 默认打印机
        /// </summary>
        [Description("默认打印机")]
        [ConfigAttribute("打印机")]
        Printer,
        /// <summary>
        /// 厨单打印机
        /// </summary>
        [Description("厨单打印机")]
        [ConfigAttribute("打印机")]
        PrinterCook,
        /// <summary>
        /// 厨单打印机II
        /// </summary>
        [Description("厨单打印机II")]
        [ConfigAttribute("打印机")]
        PrinterCookII,
        /// <summary>
        /// 吧台打印机
        /// </summary>
        [Description("吧台打印机")]
        [ConfigAttribute("打印机")]
        PrinterBar,
        /// <summary>
        /// 出菜口打印机
        /// </summary>
        [Description("出菜口打印机")]
        [ConfigAttribute("打印机")]
        PrinterA0,
        /// <summary>
        /// 专用发票打印机
        /// </summary>
        [Description("专用发票打印机")]
        [ConfigAttribute("打印机")]
        PrinterInvoice,
        /// <summary>
        /// 点餐打印机
        /// </summary>
        [Description("点餐打印机")]
        [ConfigAttribute("打印机")]
        PrinterApp,
        /// <summary>
        /// 厨单A1
        /// </summary>
        [Description("厨单A1")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA1,
        /// <summary>
        /// 厨单A2
        /// </summary>
        [Description("厨单A2")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA2,
        /// <summary>
        /// 厨单A3
        /// </summary>
        [Description("厨单A3")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA3,
        /// <summary>
        /// 厨单A4
        /// </summary>
        [Description("厨单A4")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA4,
        /// <summary>
        /// 厨单A5
        /// </summary>
        [Description("厨单A5")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA5,
        /// <summary>
        /// 厨单A6
        /// </summary>
        [Description("厨单A6")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA6,
        /// <summary>
        /// 厨单A7
        /// </summary>
        [Description("厨单A7")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA7,
        /// <summary>
        /// 厨单A8
        /// </summary>
        [Description("厨单A8")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA8,
        /// <summary>
        /// 厨单A9
        /// </summary>
        [Description("厨单A9")]
        [ConfigAttribute("打印机", "厨单A组")]
        PrinterA9,
        /// <summary>
        /// 厨单B1
        /// </summary>
        [Description("厨单B1")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB1,
        /// <summary>
        /// 厨单B2
        /// </summary>
        [Description("厨单B2")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB2,
        /// <summary>
        /// 厨单B3
        /// </summary>
        [Description("厨单B3")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB3,
        /// <summary>
        /// 厨单B4
        /// </summary>
        [Description("厨单B4")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB4,
        /// <summary>
        /// 厨单B5
        /// </summary>
        [Description("厨单B5")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB5,
        /// <summary>
        /// 厨单B6
        /// </summary>
        [Description("厨单B6")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB6,
        /// <summary>
        /// 厨单B7
        /// </summary>
        [Description("厨单B7")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB7,
        /// <summary>
        /// 厨单B8
        /// </summary>
        [Description("厨单B8")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB8,
        /// <summary>
        /// 厨单B9
        /// </summary>
        [Description("厨单B9")]
        [ConfigAttribute("打印机", "厨单B组")]
        PrinterB9,
        /// <summary>
        /// 云打印(小票)
        /// </summary>
        [Description("云打印(小票)")]
        [ConfigAttribute("打印机", "云打印")]
        CloudPrint_receipts, /// <summary>
                             /// 云打印(厨单)
                             /// </summary>
        [Description("云打印(厨单)")]
        [ConfigAttribute("打印机", "云打印")]
        CloudPrint_cook, /// <summary>
                         /// 云打印(厨单II)
                         /// </summary>
        [Description("云打印(厨单II)")]
        [ConfigAttribute("打印机", "云打印")]
        CloudPrint_cookII,
        /// <summary>
        /// 云打印(酒水单)
        /// </summary>
        [Description("云打印(酒水单)")]
        [ConfigAttribute("打印机", "云打印")]
        CloudPrint_bar,
        /// <summary>
        /// 云打印(标签)
        /// </summary>
        [Description("云打印(标签)")]
        [ConfigAttribute("打印机", "云打印")]
        CloudPrint_label,
        /// <summary>
        /// 厨单分开打印
        /// </summary>
        [Description("厨单分开打印")]
        [ConfigAttribute("厨单")]
        PrinterCookSplit,
        /// <summary>
        /// 厨单分组打印
        /// </summary>
        [Description("厨单分组打印")]
        [ConfigAttribute("厨单")]
        UserPrintGroup,
        /// <summary>
        /// 厨单附加选项分组打印
        /// </summary>
        [Description("厨单附加选项分组打印")]
        [ConfigAttribute("厨单")]
        PrinterCookSplitWithOptionsGroup,
        /// <summary>
        /// 厨单字体特大
        /// </summary>
        [Description("厨单字体特大")]
        [ConfigAttribute("厨单", "式样")]
        PrintCookFontSizeBig,
        /// <summary>
        /// 厨单字体大
        /// </summary>
        [Description("厨单字体大")]
        [ConfigAttribute("厨单", "式样")]
        PrintCookFontSizeMid,
        /// <summary>
        /// 厨单打印份数
        /// </summary>
        [Description("厨单打印份数")]
        [ConfigAttribute("厨单")]
        CookTicketCopy,
        /// <summary>
        /// 餐台下单不打印吧单
        /// </summary>
        [Description("餐台下单不打印吧单")]
        [ConfigAttribute("厨单")]
        TableNotMakeBarTicket,
        /// <summary>
        /// 厨单只打印*号前的文字
        /// </summary>
        [Description("厨单只打印*号前的文字")]
        [ConfigAttribute("厨单", "式样")]
        PrintCookTicketOnlyFirstPart,
        /// <summary>
        /// 厨单只打印*号后的文字
        /// </summary>
        [Description("厨单只打印*号后的文字")]
        [ConfigAttribute("厨单", "式样")]
        PrintCookTicketOnlyLastPart,
        /// <summary>
        /// 厨单打印菜名
        /// </summary>
        [Description("厨单打印菜名")]
        [ConfigAttribute("厨单", "式样")]
        CookTicketWithName,
        /// <summary>
        /// 厨单打印菜号
        /// </summary>
        [Description("厨单打印菜号")]
        [ConfigAttribute("厨单", "式样")]
        CookTicketWithCode,
        /// <summary>
        /// 厨单使用压缩式样
        /// </summary>
        [Description("厨单使用压缩式样")]
        [ConfigAttribute("厨单", "式样")]
        PrintCookTicketCompact,
        /// <summary>
        /// 厨单打印菜名II
        /// </summary>
        [Description("厨单打印菜名II")]
        [ConfigAttribute("厨单", "式样")]
        CookTicketPrnName2,
        /// <summary>
        /// 厨单格式美化(字数长自动分行)
        /// </summary>
        [Description("厨单格式美化(字数长自动分行)")]
        [ConfigAttribute("厨单", "式样")]
        CookTicketBeautify,
        /// <summary>
        /// 厨单格式美化-裁剪(只保留一行字符)
        /// </summary>
        [Description("厨单格式美化-裁剪(只保留一行字符)")]
        [ConfigAttribute("厨单", "式样")]
        CookTicketBeautifyCut,
        /// <summary>
        /// 厨单格式美化-选项使用-号连接
        /// </summary>
        [Description("厨单格式美化-选项使用-号连接")]
        [ConfigAttribute("厨单", "式样")]
        CookTicketBeautifyChar,
        /// <summary>
        /// 厨单复制打印到收银台打印机
        /// </summary>
        [Description("厨单复制打印到收银台打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterCookCopy,
        /// <summary>
        /// 厨单复制打印到厨单打印机II
        /// </summary>
        [Description("厨单复制打印到厨单打印机II")]
        [ConfigAttribute("厨单", "复制")]
        PrinterCopyToCookII,
        /// <summary>
        /// 厨单II复制打印到收银台打印机
        /// </summary>
        [Description("厨单II复制打印到收银台打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterCookIICopy,
        /// <summary>
        /// 酒吧单复制打印到收银台打印机
        /// </summary>
        [Description("酒吧单复制打印到收银台打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterBarCopy,
        /// <summary>
        /// 厨单全复制一份到出菜口打印机
        /// </summary>
        [Description("厨单全复制一份到出菜口打印机")]
        [ConfigAttribute("厨单", "复制")]
        GlobalPrinterCookCopy,
        /// <summary>
        /// 厨单复制打印到出菜口打印机
        /// </summary>
        [Description("厨单复制打印到出菜口打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterCookCopyToPrinterA0,
        /// <summary>
        /// 厨单II复制打印到出菜口打印机
        /// </summary>
        [Description("厨单II复制打印到出菜口打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterCookIICopyToPrinterA0,
        /// <summary>
        /// 酒吧单复制打印到出菜口打印机
        /// </summary>
        [Description("酒吧单复制打印到出菜口打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterBarCopyToPrinterA0,
        /// <summary>
        /// 复制打印功能跳过同名打印机
        /// </summary>
        [Description("复制打印功能跳过同名打印机")]
        [ConfigAttribute("厨单", "复制")]
        PrinterCopySkipSamePrinterName,
        /// <summary>
        /// 多通道复制
        /// </summary>
        [Description("多通道复制")]
        [ConfigAttribute("厨单", "多通道")]
        MultiPrinterCookCopy,
        /// <summary>
        /// 多通道复制使用合并厨单,反之每个菜分开
        /// </summary>
        [Description("多通道复制使用合并厨单,反之每个菜分开")]
        [ConfigAttribute("厨单", "多通道")]
        MultiPrinterCookCopyEnableFullTicket,
        /// <summary>
        /// 扫码下单只打印自己的厨单
        /// </summary>
        [Description("扫码下单只打印自己的厨单")]
        [ConfigAttribute("厨单")]
        AppOnlyPrintSelfCookTicket,
        /// <summary>
        /// 打印开单员工名称
        /// </summary>
        [Description("打印开单员工名称")]
        [ConfigAttribute("厨单")]
        PrintEmployeeName,
        /// <summary>
        /// 外卖单分组
        /// </summary>
        [Description("外卖单分组")]
        [ConfigAttribute("厨单", "多通道", Abtracts.KeyType.EnumList)]
        TakeawayGroupName,
        /// <summary>
        /// 外卖单类型
        /// </summary>
        [Description("外卖单类型")]
        [ConfigAttribute("厨单", "多通道", Abtracts.KeyType.EnumList)]
        TakeawayGroup,
        /// <summary>
        /// 外卖单不使用以下打印机
        /// </summary>
        [Description("外卖单不使用以下打印机")]
        [ConfigAttribute("厨单", "多通道", Abtracts.KeyType.EnumList)]
        TakeawaySkipPrinters,
        /// <summary>
        /// 打印
        /// </summary>
        [Description("打印")]
        [ConfigAttribute("打印")]
        PrintEnable,
        /// <summary>
        /// 自动打印厨单(删菜/返回餐台)
        /// </summary>
        [Description("自动打印厨单(删菜/返回餐台)")]
        [ConfigAttribute("打印")]
        AutoCookTicket,
        /// <summary>
        /// 结账直接打印小票
        /// </summary>
        [Description("结账直接打印小票")]
        [ConfigAttribute("打印")]
        PrintDirectWhenCheck,
        /// <summary>
        /// 结账询问打印标签
        /// </summary>
        [Description("结账询问打印标签")]
        [ConfigAttribute("打印")]
        PrintLabelWhenCheck,
        /// <summary>
        /// 结账直接打印标签
        /// </summary>
        [Description("结账直接打印标签")]
        [ConfigAttribute("打印")]
        PrintLabelDirectWhenCheck,
        /// <summary>
        /// 使用打印队列
        /// </summary>
        [Description("使用打印队列")]
        [ConfigAttribute("打印", "队列")]
        EnablePrintTaskList,
        /// <summary>
        /// 打印队列任务单个执行
        /// </summary>
        [Description("打印队列任务单个执行")]
        [ConfigAttribute("打印", "队列")]
        EnablePrintTaskListSingleTask,
        /// <summary>
        /// 服务端也使用打印队列
        /// </summary>
        [Description("服务端也使用打印队列")]
        [ConfigAttribute("打印", "队列")]
        EnablePrintTaskListInPCClient,
        /// <summary>
        /// 打印队列轮询时间(秒)
        /// </summary>
        [Description("打印队列轮询时间(秒)")]
        [ConfigAttribute("打印", "队列")]
        PrintTaskListPollingTime,
        /// <summary>
        /// 使用标签打印
        /// </summary>
        [Description("使用标签打印")]
        [ConfigAttribute("打印")]
        EnablePrintTSCLabel,
        /// <summary>
        /// 使用打印通道选择器
        /// </summary>
        [Description("使用打印通道选择器")]
        [ConfigAttribute("打印")]
        EnableSelectPrintChannel,
        /// <summary>
        /// 打印抬头
        /// </summary>
        [Description("打印抬头")]
        [ConfigAttribute("打印", "式样")]
        PrintTitleEnable,
        /// <summary>
        /// 打印税率信息
        /// </summary>
        [Description("打印税率信息")]
        [ConfigAttribute("打印", "式样")]
        PrintTaxEnable,
        /// <summary>
        /// 专用发票有抬头启用另一套票号
        /// </summary>
        [Description("专用发票有抬头启用另一套票号")]
        [ConfigAttribute("打印", "式样")]
        PrintInvoiceNoSerial2Enable,
        /// <summary>
        /// 打印取餐号
        /// </summary>
        [Description("打印取餐号")]
        [ConfigAttribute("打印", "式样")]
        PrintPickupNumber,
        /// <summary>
        /// 帐单只打印*号前的文字
        /// </summary>
        [Description("帐单只打印*号前的文字")]
        [ConfigAttribute("打印", "式样")]
        PrintTicketOnlyFirstPart,
        /// <summary>
        /// 帐单只打印*号后的文字
        /// </summary>
        [Description("帐单只打印*号后的文字")]
        [ConfigAttribute("打印", "式样")]
        PrintTicketOnlyLastPart,
        /// <summary>
        /// 小票打印送货方式
        /// </summary>
        [Description("小票打印送货方式")]
        [ConfigAttribute("打印", "式样")]
        PrintShipType,
        /// <summary>
        /// 小票打印付款方式
        /// </summary>
        [Description("小票打印付款方式")]
        [ConfigAttribute("打印", "式样")]
        PrintPaymentType,
        /// <summary>
        /// 小票打印单据类型
        /// </summary>
        [Description("小票打印单据类型")]
        [ConfigAttribute("打印", "式样")]
        PrintPrintType,
        /// <summary>
        /// 打印预找钱
        /// </summary>
        [Description("打印预找钱")]
        [ConfigAttribute("打印")]
        PrintPreChange,
        /// <summary>
        /// 扫码下单只打印厨单
        /// </summary>
        [Description("扫码下单只打印厨单")]
        [ConfigAttribute("打印")]
        AppOrderOnlyPrintTicketCook,
        /// <summary>
        /// 账单不合并
        /// </summary>
        [Description("账单不合并")]
        [ConfigAttribute("打印")]
        TicketOrderByID,
        /// <summary>
        /// 打印找钱
        /// </summary>
        [Description("打印找钱")]
        [ConfigAttribute("打印", "式样")]
        PrintChange,
        /// <summary>
        /// 结账单商品名称简化
        /// </summary>
        [Description("结账单商品名称简化")]
        [ConfigAttribute("打印", "式样")]
        TicketProductnameClean,
        /// <summary>
        /// 商品名称不剪裁
        /// </summary>
        [Description("商品名称不剪裁")]
        [ConfigAttribute("打印", "式样")]
        TicketMultiLine,
        /// <summary>
        /// 单据备注打印在小票中间
        /// </summary>
        [Description("单据备注打印在小票中间")]
        [ConfigAttribute("打印", "式样")]
        TicketWithRemarkCenter,
        /// <summary>
        /// 账单不打印价格为0的菜
        /// </summary>
        [Description("账单不打印价格为0的菜")]
        [ConfigAttribute("打印", "式样")]
        TicketNoPrintProductPriceWithZero,
        /// <summary>
        /// 打印整单后清除未打印的厨单任务
        /// </summary>
        [Description("打印整单后清除未打印的厨单任务")]
        [ConfigAttribute("打印")]
        AfterPrintTicketCleanCookTicketTask,
        /// <summary>
        /// 账单蜂鸣次数(0-9)
        /// </summary>
        [Description("账单蜂鸣次数(0-9)")]
        [ConfigAttribute("打印", "蜂鸣", Abtracts.KeyType.Enum)]
        BeepCountTicket,
        /// <summary>
        /// 账单蜂鸣长度(1-9)
        /// </summary>
        [Description("账单蜂鸣长度(1-9)")]
        [ConfigAttribute("打印", "蜂鸣", Abtracts.KeyType.Enum)]
        BeepLengthTicket,
        /// <summary>
        /// 厨单蜂鸣次数(0-9)
        /// </summary>
        [Description("厨单蜂鸣次数(0-9)")]
        [ConfigAttribute("打印", "蜂鸣", Abtracts.KeyType.Enum)]
        BeepCountCookTicket,
        /// <summary>
        /// 厨单蜂鸣长度(1-9)
        /// </summary>
        [Description("厨单蜂鸣长度(1-9)")]
        [ConfigAttribute("打印", "蜂鸣", Abtracts.KeyType.Enum)]
        BeepLengthCookTicket,
        /// <summary>
        /// 结账单显示不含税价
        /// </summary>
        [Description("结账单显示不含税价")]
        [ConfigAttribute("打印", "式样")]
        TicketSubtotalWithPriceBase,
        /// <summary>
        /// 本地电话号码长度
        /// </summary>
        [Description("本地电话号码长度")]
        [ConfigAttribute("外卖")]
        LocalPhoneNumberLength,
        /// <summary>
        /// 默认外卖客户分组[默认2,隐藏3]
        /// </summary>
        [Description("默认外卖客户分组[默认2,隐藏3]")]
        [ConfigAttribute("外卖")]
        DefaultCusGroup,
        /// <summary>
        /// 外卖打印两份
        /// </summary>
        [Description("外卖打印两份")]
        [ConfigAttribute("外卖")]
        PrintDoubleDeliveryTicket,
        /// <summary>
        /// 电话号码客户默认为外卖单
        /// </summary>
        [Description("电话号码客户默认为外卖单")]
        [ConfigAttribute("外卖")]
        ClientWithPhoneNumberDefaultTakeAway,
        /// <summary>
        /// 外卖地址大字体
        /// </summary>
        [Description("外卖地址大字体")]
        [ConfigAttribute("外卖")]
        PrintDeliveryAdressBigFontSize,
        /// <summary>
        /// 打印外卖单回执
        /// </summary>
        [Description("打印外卖单回执")]
        [ConfigAttribute("外卖")]
        PrintDeliveryTag,
        /// <summary>
        /// 外卖快捷模式
        /// </summary>
        [Description("外卖快捷模式")]
        [ConfigAttribute("外卖")]
        DeliveryModuleSmart,
        /// <summary>
        /// 外卖应用菜品全局可选备注
        /// </summary>
        [Description("外卖应用菜品全局可选备注")]
        [ConfigAttribute("外卖")]
        DeliveryEnableGlobalProductRemarks,
        /// <summary>
        /// 未开单客户不显示(开启外卖模块时生效)
        /// </summary>
        [Description("未开单客户不显示(开启外卖模块时生效)")]
        [ConfigAttribute("外卖")]
        HideCustomerListWhenNotInOrder,
        /// <summary>
        /// 外卖单简化抬头
        /// </summary>
        [Description("外卖单简化抬头")]
        [ConfigAttribute("外卖")]
        DeliverySimplifyHead,
        /// <summary>
        /// 扫码下单启用
        /// </summary>
        [Description("扫码下单启用")]
        [ConfigAttribute("扫码")]
        AppEnable,
        /// <summary>
        /// 扫码点餐先显示语言选择
        /// </summary>
        [Description("扫码点餐先显示语言选择")]
        [ConfigAttribute("扫码")]
        AppShowLanguageSelectorFirst,
        /// <summary>
        /// 客户扫码显示网站抬头
        /// </summary>
        [Description("客户扫码显示网站抬头")]
        [ConfigAttribute("扫码", "外观")]
        EnableWebSiteTitle,
        /// <summary>
        /// 客户扫码显示说明
        /// </summary>
        [Description("客户扫码显示说明")]
        [ConfigAttribute("扫码", "外观")]
        EnableWebSiteInfo,
        /// <summary>
        /// 说明文字
        /// </summary>
        [Description("说明文字")]
        [ConfigAttribute("扫码", "外观")]
        WebSiteInfo,
        /// <summary>
        /// 价格方式
        /// </summary>
        [Description("价格方式")]
        [ConfigAttribute("扫码", "策略", Abtracts.KeyType.Enum)]
        AppPriceType,
        /// <summary>
        /// 分类隐藏策略
        /// </summary>
        [Description("分类隐藏策略")]
        [ConfigAttribute("扫码", "策略", Abtracts.KeyType.Enum)]
        AppCategoriesHideType,
        /// <summary>
        /// 菜品隐藏策略
        /// </summary>
        [Description("菜品隐藏策略")]
        [ConfigAttribute("扫码", "策略", Abtracts.KeyType.Enum)]
        AppProductHideType,
        /// <summary>
        /// 营业时间(开始)
        /// </summary>
        [Description("营业时间(开始)")]
        [ConfigAttribute("扫码", "营业时间")]
        BusinessHoursStart,
        /// <summary>
        /// 营业时间(结束)
        /// </summary>
        [Description("营业时间(结束)")]
        [ConfigAttribute("扫码", "营业时间")]
        BusinessHoursEnd,
        /// <summary>
        /// 营业时间2(开始)
        /// </summary>
        [Description("营业时间2(开始)")]
        [ConfigAttribute("扫码", "营业时间")]
        BusinessHoursStart2,
        /// <summary>
        /// 营业时间2(结束)
        /// </summary>
        [Description("营业时间2(结束)")]
        [ConfigAttribute("扫码", "营业时间")]
        BusinessHoursEnd2,
        /// <summary>
        /// 每小时接受预约最大人数
        /// </summary>
        [Description("每小时接受预约最大人数")]
        [ConfigAttribute("扫码", "预约")]
        ReserveMaxPeoplePerHour,
        /// <summary>
        /// 在线预约休息日(-1为全开门)
        /// </summary>
        [Description("在线预约休息日(-1为全开门)")]
        [ConfigAttribute("扫码", "预约")]
        RestDay,
        /// <summary>
        /// 预约完成提示信息
        /// </summary>
        [Description("预约完成提示信息")]
        [ConfigAttribute("扫码", "预约")]
        ReserveFinishMessage,
        /// <summary>
        /// 统计人数/扫码询问人数
        /// </summary>
        [Description("统计人数/扫码询问人数")]
        [ConfigAttribute("扫码")]
        AppCheckNumberOfPerFirst,
        /// <summary>
        /// 点餐机二维码显示地址框
        /// </summary>
        [Description("点餐机二维码显示地址框")]
        [ConfigAttribute("扫码", "外观")]
        AppInSideShowTakeawayInfo,
        /// <summary>
        /// 类别固定/滚动模式
        /// </summary>
        [Description("类别固定/滚动模式")]
        [ConfigAttribute("扫码", "外观")]
        AppCatelogItemFlat,
        /// <summary>
        /// 类别按钮宽度(px),默认80
        /// </summary>
        [Description("类别按钮宽度(px),默认80")]
        [ConfigAttribute("扫码", "外观")]
        AppCatelogItemWidth,
        /// <summary>
        /// 扫码菜名/备注*号切分中西文
        /// </summary>
        [Description("扫码菜名/备注*号切分中西文")]
        [ConfigAttribute("扫码", "外观")]
        AppMenuRemarkSplitWithStarChar,
        /// <summary>
        /// 点菜先显示图片,默认直接下单
        /// </summary>
        [Description("点菜先显示图片,默认直接下单")]
        [ConfigAttribute("扫码", "外观")]
        AppMenuShowPhotoFirst,
        /// <summary>
        /// 启用指定分类不限时限量供应
        /// </summary>
        [Description("启用指定分类不限时限量供应")]
        [ConfigAttribute("扫码", "策略")]
        AppEnableSomeCategoryNoLimit,
        /// <summary>
        /// 每次最大下单数量(x人数)
        /// </summary>
        [Description("每次最大下单数量(x人数)")]
        [ConfigAttribute("扫码", "策略")]
        AppMaxQuantityPerBody,
        /// <summary>
        /// 每次最大下单间隔时间(分钟)
        /// </summary>
        [Description("每次最大下单间隔时间(分钟)")]
        [ConfigAttribute("扫码", "策略")]
        AppMaxOrderIntervalMins,
        /// <summary>
        /// 启用解锁码
        /// </summary>
        [Description("启用解锁码")]
        [ConfigAttribute("扫码")]
        AppEnableLock,
        /// <summary>
        /// 选台解锁码
        /// </summary>
        [Description("选台解锁码")]
        [ConfigAttribute("扫码")]
        AppMesaUnlockCode,
        /// <summary>
        /// 下单解锁码
        /// </summary>
        [Description("下单解锁码")]
        [ConfigAttribute("扫码")]
        AppOrderUnlockCode,
        /// <summary>
        /// 短码
        /// </summary>
        [Description("短码")]
        [ConfigAttribute("扫码")]
        AppShortCode,
        /// <summary>
        /// 餐台扫码终端数量限制,0 表示不限制
        /// </summary>
        [Description("餐台扫码终端数量限制,0 表示不限制")]
        [ConfigAttribute("扫码")]
        AppTerminalsLimit,
        /// <summary>
        /// 功能布局
        /// </summary>
        [Description("功能布局")]
        [ConfigAttribute("外观", "开单", Abtracts.KeyType.Enum)]
        OrderUI,
        /// <summary>
        /// 图片
        /// </summary>
        [Description("图片")]
        [ConfigAttribute("外观")]
        enablePhoto,
        /// <summary>
        /// 餐单排序使用分组
        /// </summary>
        [Description("餐单排序使用分组")]
        [ConfigAttribute("外观", "排序")]
        OrderByPrintGroup,
        /// <summary>
        /// 显示餐台
        /// </summary>
        [Description("显示餐台")]
        [ConfigAttribute("外观")]
        ShowDesk,
        /// <summary>
        /// 显示收款方式
        /// </summary>
        [Description("显示收款方式")]
        [ConfigAttribute("外观", "结账")]
        DisplayPaymentMethod,
        /// <summary>
        /// 非管理员隐藏结账功能
        /// </summary>
        [Description("非管理员隐藏结账功能")]
        [ConfigAttribute("外观", "结账")]
        HiddenCheckout,
        /// <summary>
        /// 餐单不合并
        /// </summary>
        [Description("餐单不合并")]
        [ConfigAttribute("外观")]
        OrderByID,
        /// <summary>
        /// 菜品全局可选备注(,号分割)
        /// </summary>
        [Description("菜品全局可选备注(,号分割)")]
        [ConfigAttribute("外观")]
        GlobalProductRemarks,
        /// <summary>
        /// 菜单显示菜号
        /// </summary>
        [Description("菜单显示菜号")]
        [ConfigAttribute("外观", "菜号")]
        MenuShowNumber,
        /// <summary>
        /// 开单显示菜号
        /// </summary>
        [Description("开单显示菜号")]
        [ConfigAttribute("外观", "菜号")]
        OrderMenuShowCodes,
        /// <summary>
        /// 备注下单显示图片
        /// </summary>
        [Description("备注下单显示图片")]
        [ConfigAttribute("外观")]
        UseRemarkPhoto,
        /// <summary>
        /// 客户排序
        /// </summary>
        [Description("客户排序")]
        [ConfigAttribute("外观", "排序", Abtracts.KeyType.Enum)]
        CustomerOrderBy,
        /// <summary>
        /// 类别排序
        /// </summary>
        [Description("类别排序")]
        [ConfigAttribute("外观", "排序", Abtracts.KeyType.Enum)]
        CategoryOrderBy,
        /// <summary>
        /// 菜单排序
        /// </summary>
        [Description("菜单排序")]
        [ConfigAttribute("外观", "排序", Abtracts.KeyType.Enum)]
        ProductOrderBy,
        /// <summary>
        /// 餐台按钮宽度(px),默认根据屏幕大小自动响应
        /// </summary>
        [Description("餐台按钮宽度(px),默认根据屏幕大小自动响应")]
        [ConfigAttribute("外观", "开单")]
        DeskItemWidth,
        /// <summary>
        /// 餐台按钮宽度(px),默认根据屏幕大小自动响应
        /// </summary>
        [Description("餐台按钮宽度(px),默认根据屏幕大小自动响应")]
        [ConfigAttribute("外观", "开单")]
        DeskItemWidthApp,
        /// <summary>
        /// 类别固定/滚动模式
        /// </summary>
        [Description("类别固定/滚动模式")]
        [ConfigAttribute("外观", "开单")]
        CatelogItemFlat,
        /// <summary>
        /// 类别按钮宽度(px),默认80
        /// </summary>
        [Description("类别按钮宽度(px),默认80")]
        [ConfigAttribute("外观", "开单")]
        CatelogItemWidth,
        /// <summary>
        /// 类别按钮图片宽度比例(%),默认97
        /// </summary>
        [Description("类别按钮图片宽度比例(%),默认97")]
        [ConfigAttribute("外观", "开单")]
        CatelogImageHeightRate,
        /// <summary>
        /// 类别按钮风格
        /// </summary>
        [Description("类别按钮风格")]
        [ConfigAttribute("外观", "开单", Abtracts.KeyType.Enum)]
        CatelogImageStyle,
        /// <summary>
        /// 下单按钮宽度(px),默认120
        /// </summary>
        [Description("下单按钮宽度(px),默认120")]
        [ConfigAttribute("外观", "开单")]
        OrderItemWidth,
        /// <summary>
        /// 下单图片宽度比例(%),默认97
        /// </summary>
        [Description("下单图片宽度比例(%),默认97")]
        [ConfigAttribute("外观", "开单")]
        OrderItemImageHeightRate,
        /// <summary>
        /// 下单图片按钮风格
        /// </summary>
        [Description("下单图片按钮风格")]
        [ConfigAttribute("外观", "开单", Abtracts.KeyType.Enum)]
        OrderItemImageStyle,
        /// <summary>
        /// 功能按钮高宽(px),默认65
        /// </summary>
        [Description("功能按钮高宽(px),默认65")]
        [ConfigAttribute("外观", "开单")]
        BtnFunWidth,
        /// <summary>
        /// 销售隐藏操作菜单
        /// </summary>
        [Description("销售隐藏操作菜单")]
        [ConfigAttribute("外观")]
        HideSystemMenu,
        /// <summary>
        /// 最早单据排在前面
        /// </summary>
        [Description("最早单据排在前面")]
        [ConfigAttribute("外观", "餐台")]
        OrderbyOrderID,
        /// <summary>
        /// 服务中排在前面
        /// </summary>
        [Description("服务中排在前面")]
        [ConfigAttribute("外观", "餐台")]
        OrderbyBusyDesk,
        /// <summary>
        /// 预定式样
        /// </summary>
        [Description("预定式样")]
        [ConfigAttribute("外观", "开单", Abtracts.KeyType.Enum)]
        SystemStyle,
        /// <summary>
        /// 类别按钮组行数,默认2行
        /// </summary>
        [Description("类别按钮组行数,默认2行")]
        [ConfigAttribute("外观", "开单")]
        CatelogItemBarLines,
        /// <summary>
        /// 每页菜单数量,0 不分页
        /// </summary>
        [Description("每页菜单数量,0 不分页")]
        [ConfigAttribute("外观", "开单")]
        PageItems,
        /// <summary>
        /// 功能按钮风格
        /// </summary>
        [Description("功能按钮风格")]
        [ConfigAttribute("外观", "开单", Abtracts.KeyType.Enum)]
        ActionButtonStyle,
        /// <summary>
        /// 显示搜索条
        /// </summary>
        [Description("显示搜索条")]
        [ConfigAttribute("外观", "搜索")]
        ShowSearchBar,
        /// <summary>
        /// 搜索菜使用前端匹配
        /// </summary>
        [Description("搜索菜使用前端匹配")]
        [ConfigAttribute("外观", "搜索")]
        SearchWithPrix,
        /// <summary>
        /// 餐单菜名CSS
        /// </summary>
        [Description("餐单菜名CSS")]
        [ConfigAttribute("外观", "CSS", Abtracts.KeyType.Textarea)]
        MenuProductNameCSS,
        /// <summary>
        /// 餐单备注CSS
        /// </summary>
        [Description("餐单备注CSS")]
        [ConfigAttribute("外观", "CSS", Abtracts.KeyType.Textarea)]
        MenuRemarkCSS,
        /// <summary>
        /// 餐单类别按钮CSS
        /// </summary>
        [Description("餐单类别按钮CSS")]
        [ConfigAttribute("外观", "CSS", Abtracts.KeyType.Textarea)]
        CatelogCSS,
        /// <summary>
        /// 新配置UI
        /// </summary>
        [Description("新配置UI")]
        [ConfigAttribute("外观", "餐台")]
        NewConfigUI,
        /// <summary>
        /// 餐台使用地图布局
        /// </summary>
        [Description("餐台使用地图布局")]
        [ConfigAttribute("外观", "餐台")]
        UseMapLayout,
        /// <summary>
        /// 餐台使用地图布局(小型设备)
        /// </summary>
        [Description("餐台使用地图布局(小型设备)")]
        [ConfigAttribute("外观", "餐台")]
        UseMapLayoutPhone,
        /// <summary>
        /// 餐台详单逆序
        /// </summary>
        [Description("餐台详单逆序")]
        [ConfigAttribute("外观", "餐台")]
        OrderDetailsOrderByIDdesc,
        /// <summary>
        /// 主菜单显示中西语言切换器
        /// </summary>
        [Description("主菜单显示中西语言切换器")]
        [ConfigAttribute("外观")]
        MenuShowLanguageSwitch,
        /// <summary>
        /// 显示时钟
        /// </summary>
        [Description("显示时钟")]
        [ConfigAttribute("外观")]
        ShowClock,
        /// <summary>
        /// 时钟格式
        /// </summary>
        [Description("时钟格式")]
        [ConfigAttribute("外观")]
        ClockFormat,
        /// <summary>
        /// 时区,留空为+2时区
        /// </summary>
        [Description("时区,留空为+2时区")]
        [ConfigAttribute("外观")]
        TimeZone,
        /// <summary>
        /// 显示小计
        /// </summary>
        [Description("显示小计")]
        [ConfigAttribute("外观", "开单")]
        OrderItemShowSubtotal,
        /// <summary>
        /// 餐台显示备注
        /// </summary>
        [Description("餐台显示备注")]
        [ConfigAttribute("外观", "餐台")]
        DeskWithRemark,
        /// <summary>
        /// 餐馆图标
        /// </summary>
        [Description("餐馆图标")]
        [ConfigAttribute("外观", "餐台")]
        ShopIcon,
        /// <summary>
        /// 餐馆图标Png
        /// </summary>
        [Description("餐馆图标Png")]
        [ConfigAttribute("外观", "餐台")]
        ShopIconpng,
        /// <summary>
        /// 开单显示过敏原
        /// </summary>
        [Description("开单显示过敏原")]
        [ConfigAttribute("外观", "开单", Abtracts.KeyType.Enum)]
        OrderShowAllergens,
        /// <summary>
        /// 餐台显示单号
        /// </summary>
        [Description("餐台显示单号")]
        [ConfigAttribute("外观", "餐台")]
        MesaWithOrderID,
        /// <summary>
        /// 公开菜单只显示*号前的文字
        /// </summary>
        [Description("公开菜单只显示*号前的文字")]
        [ConfigAttribute("多语言")]
        MenuOnlyShowFirstPart,
        /// <summary>
        /// 点单菜单只显示*号前的文字
        /// </summary>
        [Description("点单菜单只显示*号前的文字")]
        [ConfigAttribute("多语言")]
        OrderOnlyShowFirstPart,
        /// <summary>
        /// 菜名/备注*号切分中西文
        /// </summary>
        [Description("菜名/备注*号切分中西文")]
        [ConfigAttribute("多语言")]
        MenuRemarkSplitWithStarChar,
        /// <summary>
        /// 菜名/备注*号切分中文取前段
        /// </summary>
        [Description("菜名/备注*号切分中文取前段")]
        [ConfigAttribute("多语言")]
        MenuRemarkSplitChineseFirstPart,
        /// <summary>
        /// 菜名/备注*号切分启用英文(取第二段)
        /// </summary>
        [Description("菜名/备注*号切分启用英文(取第二段)")]
        [ConfigAttribute("多语言")]
        MenuRemarkSplitEnglishSecondPart,
        /// <summary>
        /// 启用快捷键
        /// </summary>
        [Description("启用快捷键")]
        [ConfigAttribute("输入")]
        EnableShortcutKeys,
        /// <summary>
        /// 按ESC三次返回餐台
        /// </summary>
        [Description("按ESC三次返回餐台")]
        [ConfigAttribute("输入")]
        EscReturnToTable,
        /// <summary>
        /// 触摸键盘高度
        /// </summary>
        [Description("触摸键盘高度")]
        [ConfigAttribute("输入")]
        KeyBoardHeight,
        /// <summary>
        /// 显示左边数字面板
        /// </summary>
        [Description("显示左边数字面板")]
        [ConfigAttribute("输入")]
        ShowOrderLeftNumPad,
        /// <summary>
        /// 左边数字面板回车默认+1,反之等待输入数量
        /// </summary>
        [Description("左边数字面板回车默认+1,反之等待输入数量")]
        [ConfigAttribute("输入")]
        OrderLeftNumPadQuickConfirm,
        /// <summary>
        /// 改价格使用弹窗
        /// </summary>
        [Description("改价格使用弹窗")]
        [ConfigAttribute("输入")]
        PopUpChangePrice,
        /// <summary>
        /// 禁用设备默认软键盘
        /// </summary>
        [Description("禁用设备默认软键盘")]
        [ConfigAttribute("输入")]
        DisabledSoftKB,
        /// <summary>
        /// 快捷输入数量*菜号,反之菜号*数量
        /// </summary>
        [Description("快捷输入数量*菜号,反之菜号*数量")]
        [ConfigAttribute("输入")]
        QuickQuantityPerCode,
        /// <summary>
        /// 显示软键盘
        /// </summary>
        [Description("显示软键盘")]
        [ConfigAttribute("输入")]
        QuickNumPadEnable,
        /// <summary>
        /// 软键盘字符表
        /// </summary>
        [Description("软键盘字符表")]
        [ConfigAttribute("输入")]
        KeyPadChars,
        /// <summary>
        /// 软键盘每行字符
        /// </summary>
        [Description("软键盘每行字符")]
        [ConfigAttribute("输入")]
        KeyPadOnlineChars,
        /// <summary>
        /// 软键盘字符表(手机)
        /// </summary>
        [Description("软键盘字符表(手机)")]
        [ConfigAttribute("输入")]
        MobileKeyPadChars,
        /// <summary>
        /// 软键盘每行字符(手机)
        /// </summary>
        [Description("软键盘每行字符(手机)")]
        [ConfigAttribute("输入")]
        MobileKeyPadOnlineChars,
        /// <summary>
        /// 提交节流(毫秒)
        /// </summary>
        [Description("提交节流(毫秒)")]
        [ConfigAttribute("输入")]
        SubmitThrottle,
        /// <summary>
        /// 店名
        /// </summary>
        [Description("店名")]
        [ConfigAttribute("小票")]
        T_CompanyName,
        /// <summary>
        /// 店名II
        /// </summary>
        [Description("店名II")]
        [ConfigAttribute("小票")]
        T_CompanyName2,
        /// <summary>
        /// 税号
        /// </summary>
        [Description("税号")]
        [ConfigAttribute("小票")]
        T_TaxNumber,
        /// <summary>
        /// 税号前缀
        /// </summary>
        [Description("税号前缀")]
        [ConfigAttribute("小票")]
        T_TaxNumberStr,
        /// <summary>
        /// 地址
        /// </summary>
        [Description("地址")]
        [ConfigAttribute("小票")]
        T_Address,
        /// <summary>
        /// 城市
        /// </summary>
        [Description("城市")]
        [ConfigAttribute("小票")]
        T_City,
        /// <summary>
        /// 地区
        /// </summary>
        [Description("地区")]
        [ConfigAttribute("小票")]
        T_Region,
        /// <summary>
        /// 邮编
        /// </summary>
        [Description("邮编")]
        [ConfigAttribute("小票")]
        T_PostalCode,
        /// <summary>
        /// 微信
        /// </summary>
        [Description("微信")]
        [ConfigAttribute("小票")]
        T_Wechat,
        /// <summary>
        /// 票脚
        /// </summary>
        [Description("票脚")]
        [ConfigAttribute("小票")]
        T_foot_txt,
        /// <summary>
        /// 票脚2
        /// </summary>
        [Description("票脚2")]
        [ConfigAttribute("小票")]
        T_foot_txt2,
        /// <summary>
        /// 票脚3
        /// </summary>
        [Description("票脚3")]
        [ConfigAttribute("小票")]
        T_foot_txt3,
        /// <summary>
        /// 电话
        /// </summary>
        [Description("电话")]
        [ConfigAttribute("小票")]
        T_Phone,
        /// <summary>
        /// 小票自定义-桌号
        /// </summary>
        [Description("小票自定义-桌号")]
        [ConfigAttribute("小票")]
        PrintStrDesk,
        /// <summary>
        /// 小票自定义-电话
        /// </summary>
        [Description("小票自定义-电话")]
        [ConfigAttribute("小票")]
        PrintStrTel,
        /// <summary>
        /// 小票自定义-日期
        /// </summary>
        [Description("小票自定义-日期")]
        [ConfigAttribute("小票")]
        PrintStrDate,
        /// <summary>
        /// 小票自定义-日期格式
        /// </summary>
        [Description("小票自定义-日期格式")]
        [ConfigAttribute("小票")]
        PrintStrDateFormat,
        /// <summary>
        /// 小票自定义-发票
        /// </summary>
        [Description("小票自定义-发票")]
        [ConfigAttribute("小票")]
        PrintStrInvoice,
        /// <summary>
        /// 小票自定义-收据
        /// </summary>
        [Description("小票自定义-收据")]
        [ConfigAttribute("小票")]
        PrintStrReceipt,
        /// <summary>
        /// 小票自定义-正式发票
        /// </summary>
        [Description("小票自定义-正式发票")]
        [ConfigAttribute("小票")]
        PrintStrInvoiceWithClientInfo,
        /// <summary>
        /// 小票自定义-数量
        /// </summary>
        [Description("小票自定义-数量")]
        [ConfigAttribute("小票")]
        PrintStrQty,
        /// <summary>
        /// 小票自定义-菜名
        /// </summary>
        [Description("小票自定义-菜名")]
        [ConfigAttribute("小票")]
        PrintStrDescription,
        /// <summary>
        /// 小票自定义-售价
        /// </summary>
        [Description("小票自定义-售价")]
        [ConfigAttribute("小票")]
        PrintStrPrice,
        /// <summary>
        /// 小票自定义-小计
        /// </summary>
        [Description("小票自定义-小计")]
        [ConfigAttribute("小票")]
        PrintStrSubtotal,
        /// <summary>
        /// 小票自定义-税%
        /// </summary>
        [Description("小票自定义-税%")]
        [ConfigAttribute("小票")]
        PrintStrTaxRate,
        /// <summary>
        /// 小票自定义-税
        /// </summary>
        [Description("小票自定义-税")]
        [ConfigAttribute("小票")]
        PrintStrTax,
        /// <summary>
        /// 小票自定义-不含税
        /// </summary>
        [Description("小票自定义-不含税")]
        [ConfigAttribute("小票")]
        PrintStrExcludingTax,
        /// <summary>
        /// 小票自定义-折扣
        /// </summary>
        [Description("小票自定义-折扣")]
        [ConfigAttribute("小票")]
        PrintStrDiscount,
        /// <summary>
        /// 小票自定义-折前合计
        /// </summary>
        [Description("小票自定义-折前合计")]
        [ConfigAttribute("小票")]
        PrintStrTotalEarly,
        /// <summary>
        /// 小票自定义-合计
        /// </summary>
        [Description("小票自定义-合计")]
        [ConfigAttribute("小票")]
        PrintStrTotal,
        /// <summary>
        /// 专用发票号前缀
        /// </summary>
        [Description("专用发票号前缀")]
        [ConfigAttribute("小票")]
        InvoiceIILabel,
        /// <summary>
        /// 小票自定义-外卖
        /// </summary>
        [Description("小票自定义-外卖")]
        [ConfigAttribute("小票")]
        PrintStrDelivery,
        /// <summary>
        /// 小票自定义-货币
        /// </summary>
        [Description("小票自定义-货币")]
        [ConfigAttribute("小票")]
        PrintStrCurrency,
        /// <summary>
        /// 打印取餐号文本
        /// </summary>
        [Description("打印取餐号文本")]
        [ConfigAttribute("小票")]
        PrintPickupNumberStr,
        /// <summary>
        /// 默认税率(%)
        /// </summary>
        [Description("默认税率(%)")]
        [ConfigAttribute("小票")]
        DefaultTax,
        /// <summary>
        /// 预找钱文本
        /// </summary>
        [Description("预找钱文本")]
        [ConfigAttribute("小票")]
        PreChangeText,
        /// <summary>
        /// 收款文本
        /// </summary>
        [Description("收款文本")]
        [ConfigAttribute("小票")]
        PaidText,
        /// <summary>
        /// 找钱文本
        /// </summary>
        [Description("找钱文本")]
        [ConfigAttribute("小票")]
        ChangeText,
        /// <summary>
        /// 网站抬头文字颜色
        /// </summary>
        [Description("网站抬头文字颜色")]
        [ConfigAttribute("小票")]
        WebSiteTitleTextColor,
        /// <summary>
        /// 网站抬头背景颜色
        /// </summary>
        [Description("网站抬头背景颜色")]
        [ConfigAttribute("小票")]
        WebSiteTitleBackgroundColor,
        /// <summary>
        /// 网站抬头Css
        /// </summary>
        [Description("网站抬头Css")]
        [ConfigAttribute("小票", null, Abtracts.KeyType.Textarea)]
        WebSiteTitleCss,
        /// <summary>
        /// 电话
        /// </summary>
        [Description("电话")]
        [ConfigAttribute("小票")]
        tel,
        /// <summary>
        /// 地址
        /// </summary>
        [Description("地址")]
        [ConfigAttribute("小票")]
        adress,
        /// <summary>
        /// 地图网址
        /// </summary>
        [Description("地图网址")]
        [ConfigAttribute("小票")]
        adressMap,
        /// <summary>
        /// 网站名称
        /// </summary>
        [Description("网站名称")]
        [ConfigAttribute("小票")]
        SiteName,
        /// <summary>
        /// 机器编号
        /// </summary>
        [Description("机器编号")]
        [ConfigAttribute("小票")]
        MachinaryCode,
        /// <summary>
        /// 启用电子发票
        /// </summary>
        [Description("启用电子发票")]
        [ConfigAttribute("电子发票")]
        EInvoiceEnable,
        /// <summary>
        /// 电子发票授权码
        /// </summary>
        [Description("电子发票授权码")]
        [ConfigAttribute("电子发票")]
        EInvoiceCode,
        /// <summary>
        /// TicketBAI授权码
        /// </summary>
        [Description("TicketBAI授权码")]
        [ConfigAttribute("电子发票")]
        TicketBAICode,
        /// <summary>
        /// TicketBAI的API地址
        /// </summary>
        [Description("TicketBAI的API地址")]
        [ConfigAttribute("电子发票")]
        TicketBAI_API,
    }
}
