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
  ' The sale screens' names for four of the above.
  初始状态 = 重置
  号码重复 = 商品搜索结果重复
  库存不足 = 库存小于当前开单数量
  描述价格数量 = 销售商品信息
End Enum
End Namespace
