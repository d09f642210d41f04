/*
 * Declares the enumerations used as shared choice lists: display and sort options, price tiers,
 * voucher detail kinds, button styles, buzzer settings, print options, customer and category
 * types, print channels and button function identifiers. There is no logic here. Many members
 * carry Description attributes whose text can differ from the member name, and the integer behind
 * each member is what comparisons and casts see.
 */
using System;
using System.ComponentModel;


namespace DORVOLIO
{
    /// <summary>
    /// Numbering starts at zero, so each member's integer equals its description, for example V7 is
    /// 7.
    /// </summary>
    public enum 数字0到23
    {
        [Description("0")] V0, [Description("1")] V1, [Description("2")] V2, [Description("3")] V3, [Description("4")] V4, [Description("5")] V5, [Description("6")] V6, [Description("7")] V7, [Description("8")] V8, [Description("9")] V9, [Description("10")] V10, [Description("11")] V11, [Description("12")] V12,
        [Description("13")] V13, [Description("14")] V14, [Description("15")] V15, [Description("16")] V16, [Description("17")] V17, [Description("18")] V18, [Description("19")] V19, [Description("20")] V20, [Description("21")] V21, [Description("22")] V22, [Description("23")] V23
    }

    /// <summary>
    /// V1 is set to 1 and later members count up from it, so the integers run 1 through 15,
    /// matching the descriptions.
    /// </summary>
    public enum 数字1到15
    {
        [Description("1")] V1 = 1, [Description("2")] V2, [Description("3")] V3, [Description("4")] V4, [Description("5")] V5, [Description("6")] V6, [Description("7")] V7, [Description("8")] V8, [Description("9")] V9, [Description("10")] V10, [Description("11")] V11, [Description("12")] V12,
        [Description("13")] V13, [Description("14")] V14, [Description("15")] V15
    }

    public enum 预定式样 { 默认 = 0, 不显示搜索和全部, 分组 }
    public enum 排序 { 编号 = 0, 序号 = 1, 名称 = 2 }
    /// <summary>
    /// The first three values match 排序, so casting 0 to 2 between the two enums keeps their
    /// meaning; 序号名称 at 3 exists only here.
    /// </summary>
    public enum 类别排序 { 编号 = 0, 序号 = 1, 名称 = 2, [Description("序号+名称")] 序号名称 = 3 }

    
    public enum PriceType
    {
        默认 = 0,
        价格1 = 1,
        价格2 = 2,
        价格3 = 3,
    }
    public enum ResVoucherDetailsType
    {
        充值 = 0,
        消费 = 1,
        编辑单据 = 2,
        删除 = 3,
        赠送 = 4,
    }


    public enum ResCheckOutType { 日结, 换班, 开账, 开支 }

    public enum HideType { 全部显示, 策略1, 策略2, 策略3 }

    /// <summary> 按钮风格</summary>
    public enum 按钮风格 { 无图片, 有图不显示文字, [Description("图片铺满,文字居中")] 图片铺满文字居中, 图上字下, 默认 }

    /// <summary> 功能按钮风格</summary>
    public enum 功能按钮风格 { 边框色, 背景色, 全背景色, 圆形 }

    /// <summary>
    /// Zero means disabled, and every other value equals its beep count.
    /// </summary>
    public enum 蜂鸣次数
    {
        禁用 = 0, [Description("1")] V1 = 1, [Description("2")] V2 = 2, [Description("3")] V3 = 3,
        [Description("4")] V4 = 4, [Description("5")] V5 = 5, [Description("6")] V6 = 6, [Description("7")] V7 = 7, [Description("8")] V8 = 8, [Description("9")] V9 = 9
    }

    /// <summary>
    /// Values sit one below their descriptions, so "4" is stored as 3.
    /// </summary>
    public enum 蜂鸣长度
    {
        [Description("1")] V1 = 0, [Description("2")] V2 = 1, [Description("3")] V3 = 2,
        [Description("4")] V4 = 3, [Description("5")] V5 = 4, [Description("6")] V6 = 5, [Description("7")] V7 = 6, [Description("8")] V8 = 7, [Description("9")] V9 = 8
    }

    /// <summary>
    /// Split is zero, so it is the value with no bit set, and NotSplit is the only bit.
    /// </summary>
    [Flags]
    public enum EnumPrintOptions
    {
        [Description("分开打印")] Split = 0,
        [Description("不分开打印")] NotSplit = 1
    }

    public enum HiddenType
    {
        None = 0, [Description("隐藏")] Hide = 1
    }

    /// <summary>
    /// Only None is numbered explicitly, so inside is 1 and Bar is 6; inserting a member shifts
    /// every later value.
    /// </summary>
    public enum CustomerType
    {
        [Description("-")] None=0,
        [Description("堂食")] inside,
        [Description("外卖")] takeaway,
        [Description("打包")] takemyself,
        [Description("点餐机")] AppInSide,
        [Description("扫码外卖/APP")] App,
        [Description("吧台客人")] Bar,
    }
    public enum CategoryType
    {
        None = 0,
        [Description("不限时限量")] Unlimit = 1,
    }

    public enum Option4Type
    {
        None = 0,
        [Description("如果价格为0不打印在结账单")] NoPrintWhenZero = 1,
        [Description("不分开打印厨单")] NoSplit = 2,
    }

    public enum EnumOrderUI
    {
        [Description("默认")] 默认=0,
        [Description("独立功能布局/不显示菜品")] 独立功能布局_不显示菜品,
        [Description("独立功能布局")] 独立功能布局,
        [Description("不显示菜品")] 不显示菜品
    }

    /// <summary>
    /// None is 0, A1 to A9 are 1 to 9, and B1 is 10 through B9 at 18.
    /// </summary>
    public enum PrintChannel
    {
        None,
        A1 ,A2 ,A3 ,A4 ,A5 ,A6 ,A7 ,A8 ,A9 ,B1 ,B2 ,B3 ,B4 ,B5 ,B6 ,B7 ,B8 ,B9 
    }
}

namespace DORVOLIO.EnumsRes
{
    /// <summary>
    /// No member has an explicit value, so each integer is the member's position and reordering
    /// changes stored values.
    /// </summary>
    public enum BtnFunction
    {
        flpDesk, OrderDiscount, OrderDiscountOK, OrderDiscountPercentOK, refreshOrder, ChangeDesk, ChangeInvoiceNo,
        Pers, PersOK, Back2Desk, flpCategory, flpOrdersMenuSerch, ConfigSerch, flpOrders, btnAddmenu, btnMinusmenu, btnPopupOrderRemark, btnPopupOrderRemarkMonitor1, btnPopupOrderRemarkMonitor2, CleanOrder, CancelDesk,
         MenuEditSerch, CategoryEditSelect, CategoryAdd, CategoryDel, MenuAdd, MenuDel,
         CusGroupSelect, CusGroupNameAdd, CustomerAdd, CustomerDel, CustomerSerch,
        ReportDaySelect, Excel, printTicket, printTicketTaskList, btnTscLabel, preTicket, Cajon, selectDay, flpPay,
        btnInvoice,btnInvoice2, btnSplitTicket, sql, RePrint, DeskSerch, ModifyInvoiceDates,HideToolsBar
    }


}
