' Groups the enums used as debug levels, debug output targets, sale-window handler identifiers,
' preview features and HiDpi modes; members without an explicit value count up by one from the
' previous member, starting at 0.
Namespace tienda_Sql
Module 调试常量
  ''' <summary>
  ''' 定义所有窗体下调试标志
  ''' </summary>
  Public Enum 调试级别
    启动 = 0
    大纲
    主要
    诊断
    详细
    网络订单
    SQL语句
    线程
    VIP
    预览
    销售_无
    输入条码焦点
    输入条码线程
    计算合计
    计算ED

    cell跳转
    执行堆栈
    DEBUG
    信息
    调试
    低
  End Enum

  Public Enum 调试输出
    调试窗口 = 0
    控制台
    Log文件
    Sqlite文件
    主数据库
  End Enum


  Public Enum 销售Handler

    结账进度条
    选择商品成品条码
    详单添加
    打开商品
    详单删除

    单行只读

    计算合计接口

    即时队列保存
    即时队列删除

    ''' <summary>
    ''' 折扣组DG中的折扣率改变时
    ''' </summary>
    ''' <remarks> 影响：推销员、ED</remarks>
    折扣组DG计算

    推销员折扣ED计算

    ''' <remarks>推销员,已记录的ed主要修改函数</remarks>
    计算单行ED折扣

    ''' <summary>
    ''' 保存主单
    ''' </summary>
    保存主单

    保存详单
    设置窗口标题
    折扣功能按钮
    验证并使用商品图片

    单行折扣组_DG_ED_CUS验证并使用

    初始化订单
    调入订单
    复制订单

    改变客户ID

    校验EC列


    线程Completed

    选择商品功能按钮
    商品功能按钮
    客户功能按钮

    前一张功能按钮
    后一张功能按钮

    ''' <summary>
    ''' 关闭销售窗口
    ''' </summary>
    关闭销售窗口 = 30

    即时堆栈执行
    同步执行推销员折扣ED计算
    ''' <summary>
    ''' After 关闭销售窗口 = 30, counting resumes at 31 for 即时堆栈执行, so this member is 33, and 29 is never
    ''' used since 后一张功能按钮 is 28.
    ''' </summary>
    DGV_设置单元格内容的显示格式_CellFormatting
    Event函数结束
    Event折扣组DG完成改变
    Event折扣组DG改变
    FocusTopDraw
    POS扩展功能管理
    ShowJson弹窗
    保存单据
    保存单据引发
    切换中文输入
    刷新折扣组_ED后
    取消输入号码
    多次输入赋值
    完成输入商品
    已经全部选择
    已输入号码
    打折
    新建点击
    虚拟单元格重新计算
    行中_硬件_添加一个新的空行
    计算合计_1BD
    设定客户编号
    设置只读_更新后的最后一行
    載入Stock提貨單到DG2
    載入Stock提貨單到DG2_保存Order
    重新计算汇总物品数量
  End Enum

  Public Enum 预览版功能 As Integer
    无 = 0
    单行存入 = 1
    即时堆栈 = 2
  End Enum


  ''' <summary>
  ''' 自动 is 0, so it is the value an uninitialised HiDpi variable holds.
  ''' </summary>
  Public Enum HiDpi
    自动
    无
  End Enum

End Module
End Namespace
