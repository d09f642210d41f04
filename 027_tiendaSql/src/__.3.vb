Namespace tienda_Sql
''' <summary>
''' The members after 登录 count up from 1, so inserting one shifts every later value.
''' </summary>
Enum 客显信息
  重置 = 0
  登录 = 1
  登录用户
  登录密码
  登录成功
  登录失败
  系统标语
  欢迎
  找钱
  下一位
  商品搜索结果重复
  号码不存在
  库存小于当前开单数量
  销售商品信息
  销售合计
  销售找钱
  销售关闭
  再见
  正常
  ' The display back to its start (重置), as the sale screen leaves it when it closes.
  初始状态 = 0
End Enum
End Namespace
