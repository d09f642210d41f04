' Declares four parameterless functions with no stated return type, so each returns Object.
Namespace tienda_Sql
Public Interface IPrint
    Function 打印()
    Function 打印测试页()
    Function 开钱箱()
    Function 声音()
End Interface
End Namespace
