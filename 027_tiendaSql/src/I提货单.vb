' Declares three parameterless functions, each with no stated return type, so each returns Object.
Namespace tienda_Sql
Public Interface I提货单
    Function 生成提货单()
    Function 生成新的库位提货单()
    Function 单据类型()
End Interface
End Namespace
